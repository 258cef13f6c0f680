Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Report.Engine


Namespace Global.Jalnorex.Pap05.Hts.UI2025

    ''' <summary>
    ''' Implements IEltaxDataControl. Callers run GetEditClassList first; it computes the return and
    ''' caches InputData and CalcData. EltaxDataMake then reuses both, snapshots the edit tables,
    ''' fills missing filing-office codes, saves the input, warns on rate differences and starts PDF
    ''' output for the chosen report classes.
    ''' </summary>
    <ClassVersionAttribute("11.4.6")> Public Class HtsELtaxDataControl
        Implements IEltaxDataControl

        Private Const SeisanKbn As String = "2"

        ''' <summary>
        ''' 内国法人（内国電子計算機特定子会社法人を除く）
        ''' </summary>
        Private Const HiChushoHojin As String = "1"

        '法人区分
        Private Const HojinKbnHutsu As String = "0"          '普通法人
        Private Const HojinKbnKoeki As String = "1"          '公益法人
        Private Const HojinKbnKyodou As String = "2"          '協同組合
        Private Const HojinKbnTokubetsu As String = "3"          '特別法人
        Private Const HojinKbnIryo As String = "4"          '医療法人

        ''' <summary>
        ''' These two values are the JigyoYoshikiKbn values used in every DataTable.Select filter
        ''' below and in the comparisons with the base-info value. CheckZeiritsuChange compares
        ''' against the literal "1" and the interim branch of GetOutputClassName against "0", so a
        ''' change here has to be matched in those places.
        ''' </summary>
        Private Const JigyoYoshikiKbn6go As String = "0"    '第六号様式
        ''' <summary>
        ''' Both values go between single quotes in DataTable.Select filters such as JigyoYoshikiKbn
        ''' = '0'. They are therefore compared as strings, not numbers, and must not contain a quote
        ''' character, or the filter expression breaks.
        ''' </summary>
        Private Const JigyoYoshikiKbn6goSono2 As String = "1" '第六号様式その2

        ''' <summary>
        ''' Snapshots of the edit tables. Only EltaxDataMake fills them, and CheckZeiritsuChange
        ''' compares them with the calculated results. They stay Nothing until EltaxDataMake has
        ''' run, so CheckZeiritsuChange has nothing to compare before that.
        ''' </summary>
        Private m_BackupDataC06 As HtsC06Data = Nothing
        ''' <summary>
        ''' These are the final-return snapshots. CheckZeiritsuChange reads m_BackupDataC06 or
        ''' m_BackupDataC06Sono2 (chosen by the base JigyoYoshikiKbn), then m_BackupDataC06x04x03,
        ''' then the two C20 tables, when ShinkokuKbn is False.
        ''' </summary>
        Private m_BackupDataC06Sono2 As HtsC06Sono2Data = Nothing
        Private m_BackupDataC06x04x03 As HtsC06x04x03Data = Nothing
        ''' <summary>
        ''' HtsC20MeisaiData goes into m_BackupDataC20 and HtsC20JigyoshoMeisaiData into
        ''' m_BackupDataC20Meisai. HasDifferenceHtsC20 receives them in that order, as its first two
        ''' arguments, ahead of the two calculated tables.
        ''' </summary>
        Private m_BackupDataC20 As HtsC20MeisaiData = Nothing
        Private m_BackupDataC20Meisai As HtsC20JigyoshoMeisaiData = Nothing
        ''' <summary>
        ''' The Yotei snapshots start here. m_BackupDataY06x04x03, one of the two YoteiDofuken
        ''' tables and the C20x03 pair are compared only when ShinkokuKbn is True.
        ''' </summary>
        Private m_BackupDataY06x04x03 As HtsY06x04x03Data = Nothing
        Private m_BackupDataYoteiDofuken As HtsYoteiDofukenData = Nothing
        Private m_BackupDataYoteiDofukenSono2 As HtsYoteiDofukenSono2Data = Nothing
        ''' <summary>
        ''' Like the C20 pair, the C20x03 header and detail snapshots always go to
        ''' HasDifferenceHtsC20x03 together, header first.
        ''' </summary>
        Private m_BackupDataC20x03 As HtsC20x03Data = Nothing
        Private m_BackupDataC20x03Meisai As HtsC20x03MeisaiData = Nothing

        '編集入力データの格納先
        Public Property InputData() As Object Implements IEltaxDataControl.InputData

        '算出データの格納先
        Public Property CalcData() As Object Implements IEltaxDataControl.CalcData


        ''' <summary>
        ''' Loads the input, runs the full calculation and returns the report class list for screen
        ''' use. isDataMake is False here, so overflow "_NG" classes are included. The loaded input
        ''' and calculated DataSet are kept in InputData and CalcData, and a later EltaxDataMake
        ''' reuses them instead of reloading.
        ''' </summary>
        Public Function GetEditClassList( _
                                          ByVal userContext As UserContextData, _
                                          Optional ByVal ShinkokuKbn As Boolean = False _
                                        ) As String() Implements IEltaxDataControl.GetEditClassList

            ' This is the typed edit input, loaded once per call. It is cached in InputData at the
            ' end, so EltaxDataMake can skip its own GetDataKobetsu and work on this same object.
            Dim htsSkInputData As HtsShinkokushoInputData
            Dim wordProcDbInputResultData As HtsWordProcessorInputResultData
            ' This ends up as CalcData: the HtsAllCalc result with the word-processor tables
            ' merged in. It is the DataSet EltaxDataMake reuses and hands to every report it adds.
            Dim calcResult As DataSet

            Dim htsSkInputBL As HtsShinkokushoInputBusinessLogicGW
            ' This wrapper only feeds GetOutputClassName. Unlike calcResult it is not cached, and
            ' its print results are disposed before this method returns.
            Dim reportResultData As HtsReportResultData

            htsSkInputBL = New HtsShinkokushoInputBusinessLogicGW
            ' GetDataKobetsu is called with an empty second argument. EltaxDataMake makes the same
            ' call when InputData is Nothing, so both paths start from input loaded the same way.
            htsSkInputData = htsSkInputBL.GetDataKobetsu(userContext, String.Empty)

            ' A new wrapper is made on each call, so the class list reflects only this run's
            ' calculation and word-processor data.
            reportResultData = New HtsReportResultData

            ''Hts管轄全計算コントロールの呼出し
            calcResult = HtsAllCalc(userContext, htsSkInputData, ShinkokuKbn)
            ''計算結果出力
            HtsCommon.SetCalcData(calcResult, reportResultData)
            ' The word-processor data goes into reportResultData as well as calcResult.
            ' GetOutputClassName reads M_HtsWordProcessorOutputInfo through reportResultData, so
            ' this has to happen before it is called.
            Dim bl = New HtsWordProcessorInputBusinessLogicGW
            ' The word-processor data is fetched after the calculation and is not an input to
            ' HtsAllCalc. It only affects which notice classes GetOutputClassName lists and what
            ' the reports can read from the merged DataSet.
            wordProcDbInputResultData = bl.GetData(userContext)
            '計算結果出力
            HtsCommon.SetCalcData(wordProcDbInputResultData.ToDataSet(), reportResultData)
            ' DataSet.Merge copies the rows into calcResult, so the source can be disposed right
            ' after. The merged tables then travel with CalcData when EltaxDataMake reuses it.
            calcResult.Merge(wordProcDbInputResultData.ToDataSet)
            wordProcDbInputResultData.Dispose()
            wordProcDbInputResultData = Nothing
            ' reportResultData.HtsPrintResultClass is disposed inside GetOutputClassName, so
            ' reportResultData cannot be read after this call.
            Dim cls As String() = GetOutputClassName(userContext, reportResultData, ShinkokuKbn, False)

            ' 編集入力データの格納
            InputData = htsSkInputData

            ' 計算データの格納
            CalcData = calcResult

            ' InputData and CalcData are assigned only after GetOutputClassName returns. If any
            ' earlier call throws, the values cached by a previous run stay in place, and
            ' EltaxDataMake would still reuse them.
            Return cls
        End Function

        ''' <summary>
        ''' Builds the eLTAX data files. The order of steps matters. The edit tables are snapshotted
        ''' before anything writes to them. Filing-office codes are filled before SetData, so the
        ''' filled codes are saved. CheckZeiritsuChange runs before GetOutputClassName, because
        ''' GetOutputClassName disposes the print result data both of them read.
        ''' </summary>
        Public Sub EltaxDataMake(ByVal userContext As UserContextData, _
                                 ByVal teishutsuDate As DateTime, _
                                 Optional ByVal ShinkokuKbn As Boolean = False _
                                 ) Implements IEltaxDataControl.EltaxDataMake

            ' teishutsuDate = DateTime.MinValue means no filing date; the header date fields of
            ' this holder are then left unset.
            Dim reportDataHolderData As New HtsReportDataHolderData()

            ' This is either freshly loaded or the cached object from GetEditClassList. That same
            ' instance is snapshotted, filled with filing-office codes and saved, so in the cached
            ' case the filled codes also appear in InputData.
            Dim shinkokushoInputData As HtsShinkokushoInputData
            Dim calcResult As DataSet
            ' SetCalcData fills this from calcResult. CheckZeiritsuChange reads it first and
            ' GetOutputClassName second. After GetOutputClassName has disposed its print results,
            ' nothing may read it.
            Dim reportResultData As New HtsReportResultData()
            ' This is declared here but created only on the fresh-load path. The later SetData
            ' call uses its own gateway instance.
            Dim htsSkInputBL As HtsShinkokushoInputBusinessLogicGW

            ' 編集要素のデータの取得
            If (Me.InputData Is Nothing = True) Then
                ' InputData is empty only when GetEditClassList has not run. Otherwise the cached
                ' object is used as is, so edits saved in between are not picked up. A cached
                ' object of another type makes the CType below throw.
                htsSkInputBL = New HtsShinkokushoInputBusinessLogicGW
                ' On the fresh-load path the input comes straight from storage. The later SetData
                ' call then writes back that same data plus any filing-office codes filled in
                ' below.
                shinkokushoInputData = htsSkInputBL.GetDataKobetsu(userContext, String.Empty)
            Else
                shinkokushoInputData = CType(Me.InputData, HtsShinkokushoInputData)
            End If

            '------------
            ' 本則との差分チェック用に編集データを退避
            m_BackupDataC06 = CType(shinkokushoInputData.HtsC06Data.Copy(), HtsC06Data)
            ' Copy() gives independent tables, so the GetEltaxTeishutsusaki and SetData steps
            ' below do not change these snapshots. All ten copies must be taken here, because
            ' CheckZeiritsuChange reads whichever set matches ShinkokuKbn.
            m_BackupDataC06Sono2 = CType(shinkokushoInputData.HtsC06Sono2Data.Copy(), HtsC06Sono2Data)
            ' Each Copy() result is cast back to its typed DataSet class. The typed snapshot is
            ' what the matching HtsCommon.HasDifference helper takes as its first argument.
            m_BackupDataC06x04x03 = CType(shinkokushoInputData.HtsC06x04x03Data.Copy(), HtsC06x04x03Data)
            ' The detail table goes into m_BackupDataC20 and the office-detail table into the next
            ' field. Swapping these two lines would hand HasDifferenceHtsC20 its arguments in the
            ' wrong roles.
            m_BackupDataC20 = CType(shinkokushoInputData.HtsC20MeisaiData.Copy(), HtsC20MeisaiData)
            m_BackupDataC20Meisai = CType(shinkokushoInputData.HtsC20JigyoshoMeisaiData.Copy(), HtsC20JigyoshoMeisaiData)
            ' A snapshot left over from an earlier EltaxDataMake is overwritten here. Comparisons
            ' are therefore always against this run's input, never an older one, even when the
            ' object is reused from InputData.
            m_BackupDataY06x04x03 = CType(shinkokushoInputData.HtsY06x04x03Data.Copy(), HtsY06x04x03Data)
            m_BackupDataYoteiDofuken = CType(shinkokushoInputData.HtsYoteiDofukenData.Copy(), HtsYoteiDofukenData)
            ' Both YoteiDofuken tables are copied. CheckZeiritsuChange picks one by the base
            ' JigyoYoshikiKbn only at comparison time.
            m_BackupDataYoteiDofukenSono2 = CType(shinkokushoInputData.HtsYoteiDofukenSono2Data.Copy(), HtsYoteiDofukenSono2Data)
            m_BackupDataC20x03 = CType(shinkokushoInputData.HtsC20x03Data.Copy(), HtsC20x03Data)
            ' This is the last of the ten copies. After it, nothing in this method reads the
            ' snapshots again. They wait in the fields for CheckZeiritsuChange.
            m_BackupDataC20x03Meisai = CType(shinkokushoInputData.HtsC20x03MeisaiData.Copy(), HtsC20x03MeisaiData)

            ' When CalcData is already set, the results from GetEditClassList are reused
            ' unchanged, so the report reflects the input as it was then. Only a fresh run merges
            ' the word-processor data here; the cached DataSet already carries it.
            If (Me.CalcData Is Nothing = True) Then
                '計算データの取得
                calcResult = HtsAllCalc(userContext, shinkokushoInputData, ShinkokuKbn)

                ' On the fresh-calculation path the word-processor data is fetched and merged
                ' after HtsAllCalc. That matches what GetEditClassList caches, so both paths give
                ' SetCalcData a DataSet of the same shape.
                Dim bl = New HtsWordProcessorInputBusinessLogicGW
                ' Here the word-processor data reaches SetCalcData only inside the merged
                ' calcResult. GetEditClassList, by contrast, also passes it to SetCalcData
                ' separately.
                Dim wordProcDbInputResultData = bl.GetData(userContext)
                calcResult.Merge(wordProcDbInputResultData.ToDataSet)
                wordProcDbInputResultData.Dispose()
                wordProcDbInputResultData = Nothing
            Else
                ' 計算データの再利用
                calcResult = CType(Me.CalcData, DataSet)
            End If

            '計算結果出力
            HtsCommon.SetCalcData(calcResult, reportResultData)

            ' eLTAX用のテーブルが無い場合は追加
            If calcResult.Tables.Contains("M_DssELtaxZeimuJimusho") = False Then
                ' The eLTAX filing-office and tax-item tables are merged only when calcResult
                ' lacks them. They must be present because calcResult is the DataSet handed to
                ' every report below.
                calcResult.Merge(shinkokushoInputData.DssELtaxZeimuJimushoData.M_DssELtaxZeimuJimusho.Copy)
            End If

            ' Same rule as above for the tax-item table: merged once, and only when missing.
            If calcResult.Tables.Contains("M_DssELtaxNozeishaZeimokuInfo") = False Then
                ' Merging a Copy() leaves the table inside shinkokushoInputData where it is. When
                ' calcResult is the reused CalcData, this Merge changes that cached DataSet
                ' itself, so a later call finds the table already present and skips the merge.
                calcResult.Merge(shinkokushoInputData.DssELtaxNozeishaZeimokuInfo.M_DssELtaxNozeishaZeimokuInfo.Copy)
            End If

            '地方公共団体コード、税務事務所コードの取得
            GetEltaxTeishutsusaki(shinkokushoInputData)
            '----------
            ' 編集データとして更新
            Dim calcInfoBusinessLogic = New HtsShinkokushoInputBusinessLogicGW()
            ' GetEltaxTeishutsusaki, just above, writes the looked-up codes into
            ' shinkokushoInputData. SetData then stores that input, filled codes included. The
            ' snapshots taken earlier do not contain those codes.
            calcInfoBusinessLogic.SetData(userContext, shinkokushoInputData)
            '----------
            ' 一般（地方税額）が本則と異なる場合は警告メッセージを表示
            Dim beppyoNames = CheckZeiritsuChange(reportResultData, ShinkokuKbn)
            ' The result of ShowMessage is not examined, so data making continues after the
            ' warning. The message informs the user but cannot stop the PDF output that follows.
            If Not String.IsNullOrEmpty(beppyoNames) Then
                ' This is a one-element array with upper bound 0, because the message takes a
                ' single parameter.
                Dim modoshiParams(0) As MessageParameter

                modoshiParams(0) = New MessageParameter()
                modoshiParams(0).Parameter = "BeppyoName"
                modoshiParams(0).ChangeString = beppyoNames
                ' The message is shown with this run's userContext before any report class is
                ' chosen. It is the only user-facing output before the report controller starts.
                UIUtil.ShowMessage(userContext, "Hts_Inf_ZeiritsuChange", modoshiParams)
            End If

            '----------
            ' 出力帳票クラスのセット
            Dim cls As String() = GetOutputClassName(userContext, reportResultData, ShinkokuKbn, True)

            '----------
            'ヘッダー情報の設定
            If teishutsuDate <> DateTime.MinValue Then

                ' The filing date is split into Japanese era, year, month and day for the report
                ' header.
                Dim jpEra As New Framework.Library.JapaneseEra
                ' ToJapaneseEra returns its own JapaneseEra object, and that object replaces the
                ' instance created on the line above.
                jpEra = New Framework.Library.DateUtil().ToJapaneseEra(teishutsuDate)
                ' Era, year, month and day go into the one holder that every report added below
                ' shares, so all of them carry the same filing date.
                reportDataHolderData.TeishutsuEra = jpEra.Era
                reportDataHolderData.TeishutsuYear = jpEra.Year
                reportDataHolderData.TeishutsuMonth = jpEra.Month
                ' Without a filing date none of these four fields is set, and every report gets
                ' the holder's own defaults for them.
                reportDataHolderData.TeishutsuDay = jpEra.Day

            End If

            ' Both print flags are off because this run produces data files, not paper or OCR
            ' output.
            reportDataHolderData.PrintKbn = False
            ' The same holder object, with these flags, is passed to every outputInfos.add call,
            ' so no class in this run can differ in print mode.
            reportDataHolderData.OCRPrintKbn = False

            '帳票に出力してデータファイル作成
            Dim outputInfos As New OutputInfoCollection

            ' 指定帳票を全て追加する
            If cls(0) <> "" Then
                ' cls is never an empty array, because GetOutputClassName adds "" when nothing
                ' qualifies, so cls(0) can always be read. "" in the first slot means there is
                ' nothing to output.
                If Not ShinkokuKbn Then

                    ' ShinkokuKbn changes only which names GetOutputClassName returned. Both loops
                    ' add each name with the argument 1, PDF, calcResult and the header holder, in
                    ' array order.
                    For Each className As String In cls
                        ' Each class is added once, as PDF, sharing the same calcResult and header
                        ' holder. The order of cls is kept.
                        outputInfos.add(userContext, className, 1, ReportSyurui.PDF, calcResult, reportDataHolderData)
                    Next
                Else
                    For Each aclassName As String In cls
                        ' Yotei classes such as HtsYoteiDofukenEdit reach the collection here, in
                        ' the order GetOutputClassName added them.
                        outputInfos.add(userContext, aclassName, 1, ReportSyurui.PDF, calcResult, reportDataHolderData)
                    Next
                End If

                ' 帳票起動する
                If outputInfos.OutputInfos.Length <> 0 Then
                    ' Output starts only when at least one class was actually added.
                    Dim reportController As ReportController = New ReportController(Form.ActiveForm)
                    ' ReportStart receives the whole collection at once. The controller is built
                    ' with Form.ActiveForm, which is Nothing when no form of the application is
                    ' active.
                    reportController.ReportStart(userContext, outputInfos)

                End If
            End If

        End Sub

        ''' <summary>
        ''' 出力帳票クラスのセット
        ''' </summary>
        ''' <param name="usercontext">ユーザーコンテキスト</param>
        ''' <param name="reportData">帳票データ</param>
        ''' <param name="shinkokuKbn">予定申告の場合True</param>
        ''' <param name="isDataMake">データ作成時の場合True</param>
        ''' <returns>出力帳票クラス名の配列</returns>
        ''' <remarks></remarks>
        Private Function GetOutputClassName( _
                                                 ByVal usercontext As UserContextData, _
                                                 ByVal reportData As HtsReportResultData, _
                                                 ByVal shinkokuKbn As Boolean, _
                                                 ByVal isDataMake As Boolean _
                                                 ) As String()

            ' The order of the Add calls below is the order of the returned class names, and so
            ' the output order. With isDataMake True, a form over its detail-row limit is dropped.
            ' With isDataMake False, its "_NG" class is added instead. Worked example: 31 rows in
            ' M_HtsC07x02Sono1Meisai give "HtsC07x02Sono1DenEdit_NG" on screen and nothing for
            ' data making. The limits are 30, 15, 57, 30 and 57 rows for the forms below.
            Dim strArray As System.Collections.ArrayList

            ' 帳票出力クラスリストを生成
            strArray = New System.Collections.ArrayList

            ' Without any M_HtsJigyoshoInfo row, no return form is selected. Only the
            ' word-processor notices can be listed (not for ShinkokuKbn True), and otherwise the
            ' "" placeholder is returned.
            If reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Rows.Count <> 0 Then

                ' ShinkokuKbn False selects the full set of forms below. True selects the short
                ' Yotei list in the Else part.
                If shinkokuKbn = False Then

                    '----------
                    ' 基本情報
                    Dim kihonHojinKbn As String = ""
                    ' Each base-info value keeps its default when M_HtsBasicInfo has no row: ""
                    ' for the codes and False for the flags. All GaikeiKazeiKbn forms then stay
                    ' off. kihonJigyoYoshikiKbn = "" is not "0", so the "Sono2" branches are taken
                    ' below.
                    Dim ChangeString6Bunkatukbn As String = ""
                    ' This flag is set from Gyoshukbn, not from a HojinKbn field. It matters only
                    ' when choosing HtsC10HiSeizoDenEdit over HtsC10SeizoDenEdit.
                    Dim KihonHiHojinKbn As Boolean = False
                    Dim kihonFutsuHojinKbn As Boolean = False
                    ' String.Empty equals neither "0" nor "1". With no base-info row, the "0"-only
                    ' forms are skipped and the Sono2 branches run, but HtsC06x06Edit is still not
                    ' added, because that test needs "1" itself.
                    Dim kihonJigyoYoshikiKbn As String = String.Empty
                    ' This flag gates HtsC06x05x02Edit, HtsC06x05x02x02Edit, HtsC06x05x02x04Edit,
                    ' HtsC06x05x03DenEdit, HtsC06x05x03x02Edit, HtsC06x05x04Edit and
                    ' HtsC06x05x05Edit. It also gates the "0"-row half of the HtsC06x05x06x03Edit
                    ' test.
                    Dim kihonGaikeiKazeiKbn As Boolean = False
                    ' This flag, read from GaikeiKazeiSeisanIgaiKbn, gates only
                    ' HtsC06x05x02x03Edit.
                    Dim kihonGaikeiKazeiSeisanIgaiKbn As Boolean = False
                    ' 基本情報取得失敗時
                    If Not reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count = 0 Then
                        '基本情報：法人区分
                        kihonHojinKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HojinKbn)
                        ChangeString6Bunkatukbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HiChushoHojinKbn
                        KihonHiHojinKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).Gyoshukbn

                        Dim kihonSeisanHojinKbn As String = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).SeisanHojinKbn

                        kihonFutsuHojinKbn = NullReplace.NBool(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn)

                        '事業様式区分
                        kihonJigyoYoshikiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn

                        kihonGaikeiKazeiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                        kihonGaikeiKazeiSeisanIgaiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).GaikeiKazeiSeisanIgaiKbn
                    End If

                    '----------
                    ' 顧問先情報：資本金額
                    Dim komonsakiShihonkin As Decimal = 0
                    If Not reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo.Count = 0 Then
                        komonsakiShihonkin = NullReplace.NDec(reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).Shihonkin)
                    End If

                    Dim chihoTodofukenBetsuKbn As String = ""
                    Dim chihoTodofukenBetsuGaikohojinKbn As Boolean = False
                    If reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo.Count <> 0 Then
                        ' A division code of "0" keeps both C10 forms out. "1" or "3" can lead to
                        ' the HiSeizo form, and any other value leads to the Seizo form.
                        chihoTodofukenBetsuKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn)
                        chihoTodofukenBetsuGaikohojinKbn = reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).ChihoForeignZeiChohyoKbn

                    End If
                    Dim JigyoBunkatsuKijunKbn As String = ""
                    If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count <> 0 Then
                        ' Row 0 of M_HtsBasicInfo is read again, after its own Count check. Only
                        ' "0" here lets the HiSeizo class be chosen.
                        JigyoBunkatsuKijunKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn)
                    End If

                    '市町村分割区分
                    Dim ShichosonBunkatukbn As String = ""
                    If reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo.Count <> 0 Then
                        ' Only "0" keeps HtsC22x02DenEdit out. Every other value adds it as the
                        ' last class of the final list.
                        ShichosonBunkatukbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn)
                    End If

                    ' 解散資本金額
                    Dim A3_KaisanJigyonendoShihon As Decimal
                    If reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common.Count <> 0 Then
                        A3_KaisanJigyonendoShihon = reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common(0).KaisanShihonkin
                    End If

                    Dim ShotokuKojoGendoWariaiKbn As String = ""
                    If reportData.HtsPrintResultClass.HtsB07x01ResultData.M_HtsB07x01.Count <> 0 Then
                        ShotokuKojoGendoWariaiKbn = reportData.HtsPrintResultClass.HtsB07x01ResultData.M_HtsB07x01(0).ShotokuKojoGendoWariaiKbn
                    End If
                    ' The name suggests a carried amount, but this variable is filled from
                    ' JugyoshaSumTotal. Together with KintowariGaku from the same row it decides
                    ' HtsC06x04x03Edit.
                    Dim ShonendoZeigakuChouseiHojinToukibunKurikoshigaku As Decimal = 0
                    Dim SagakuClStampGaku As Decimal = 0
                    ' The empty Then branch leaves SagakuClStampGaku at 0 when there is no row.
                    ' That keeps HtsC06x02x05Edit and HtsC20x02x05Edit out.
                    If reportData.HtsPrintResultClass.HtsC06x02x05ResultData.M_HtsC06x02x05.Count = 0 Then
                    Else
                        ' Only TotalKojoMisaiGaku of row 0 is read. When the table has several
                        ' rows, only the first one counts.
                        SagakuClStampGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x02x05ResultData.M_HtsC06x02x05(0).TotalKojoMisaiGaku)
                    End If

                    Dim JogenchohenShitateKugaku As Decimal = 0

                    If reportData.HtsPrintResultClass.HtsC06x04x03ResultData.M_HtsC06x04x03.Count = 0 Then
                    Else
                        ShonendoZeigakuChouseiHojinToukibunKurikoshigaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x04x03ResultData.M_HtsC06x04x03(0).JugyoshaSumTotal)

                        ' Both columns come from row 0 of M_HtsC06x04x03, with no JigyoYoshikiKbn
                        ' filter. The Yotei branch reads the same two column names from
                        ' M_HtsY06x04x03.
                        JogenchohenShitateKugaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x04x03ResultData.M_HtsC06x04x03(0).KintowariGaku)
                    End If

                    '----------
                    ' HtsC06x05（第六号様式）
                    Dim Ken05_KasanBumpaiChoseiForeign As Decimal = 0
                    ' Several local names differ from the columns they receive. For example,
                    ' Kou17_ShinkokishoTankoSpecialKojo reads ShinKoshoTankoSpecialKojo. The
                    ' quoted column name in each read is what counts.
                    Dim Ken05_KasanForeignZeigaku As Decimal = 0
                    Dim Ken05_KasanItenShisanJotoRiekiGaku As Decimal = 0
                    Dim Ken07_GenzanJigyoShotokuForeignZeigaku As Decimal = 0
                    Dim Ken07_GenzanTokuteiHojinHaitoGaku As Decimal = 0
                    Dim Ken07_GenzanTokuteiShintakuBumpaiGaku As Decimal = 0
                    Dim Ken07_GenzanItenShisanJotoSonshitsuGaku As Decimal = 0
                    Dim Ken13_ForeignKizokuShotoku As Decimal = 0
                    Dim HikazeiSubTotal As Decimal = 0
                    Dim Kou17_ShinkokishoTankoSpecialKojo As Decimal = 0
                    Dim Sko16_NogyoKeieiJumbiKinSonkinsannyu As Decimal = 0
                    Dim YochiAsshukugakuSonkinsannyu As Decimal = 0
                    Dim KukoSeibiJumbiKinSonkinsannyu As Decimal = 0
                    Dim ChubuKukoSeibiJumbiKinSonkinsannyu As Decimal = 0
                    Dim SaitoshiJumbiKinSonkinsannyu As Decimal = 0
                    Dim TokubetsuJigyoEkikinsannyu As Decimal = 0
                    Dim TokubetsuJigyoSonkinsannyu As Decimal = 0
                    Dim ForeignKimatsuJugyosha As Decimal = 0
                    Dim ForeignKimatsuSoJugyosha As Decimal = 0
                    Dim SaikutsuSanteiShotokuGaku As Decimal = 0
                    Dim SaikutsuSeisanhinShunyuGaku As Decimal = 0
                    Dim SaikutsuKobutsuGaku As Decimal = 0
                    ' These last two are read only from the "0" row and are tested only in the
                    ' rule for years from the cut-over on. The "1" pass below has no counterpart
                    ' for either.
                    Dim NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu As Decimal = 0
                    Dim PatentJotoSpecialKojoSogaku As Decimal = 0

                    ' Each table below is read twice. The row with JigyoYoshikiKbn "0" fills the
                    ' plain variables, and the row with "1" fills the "Hon_" ones. Only the first
                    ' matching row counts. A missing row leaves every value at 0 or False.
                    Dim selectFilter As String = ""

                    ' The format string has no placeholders, so the filter is just the
                    ' concatenation, here JigyoYoshikiKbn = '0'.
                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    ' jyutugamenArr is reused further down. By the time the HtsC06x05Edit rules
                    ' run, it holds the "1" rows, not these "0" rows.
                    Dim jyutugamenArr() As DataRow = reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05.Select(selectFilter)
                    ' DataTable.Select returns an empty array, not Nothing, when no row matches,
                    ' so testing Length is enough.
                    If 0 < jyutugamenArr.Length Then

                        ' Row(0) is the first row in Select's default order. Columns are addressed
                        ' by name strings, so a renamed column fails only at run time, and only
                        ' when a matching row exists.
                        Ken05_KasanBumpaiChoseiForeign = NullReplace.NDec( _
                                                            jyutugamenArr(0)("KasanBumpaiChoseiForeignGaku"))
                        Ken05_KasanForeignZeigaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("KasanForeignZeigaku"))
                        Ken05_KasanItenShisanJotoRiekiGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("KasanItenShisanJotoRiekiGaku"))
                        Ken07_GenzanJigyoShotokuForeignZeigaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("GenzanJigyoShotokuForeignZeigaku"))
                        Ken07_GenzanTokuteiHojinHaitoGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("GenzanTokuteiHojinHaitoGaku"))
                        Ken07_GenzanTokuteiShintakuBumpaiGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("GenzanTokuteiShintakuBumpaiGaku"))
                        Ken07_GenzanItenShisanJotoSonshitsuGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("GenzanItenShisanJotoSonshitsuGaku"))
                        Ken13_ForeignKizokuShotoku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ForeignKizokuShotoku"))
                        HikazeiSubTotal = NullReplace.NDec( _
                                                            jyutugamenArr(0)("HikazeiSubTotal"))
                        Kou17_ShinkokishoTankoSpecialKojo = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ShinKoshoTankoSpecialKojo"))
                        Sko16_NogyoKeieiJumbiKinSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("NogyoKeieiJumbiKinSonkinsannyu"))
                        ' This value comes from NoyochiAsshukuGakuSonkinsannyu. It is tested,
                        ' together with Sko16_NogyoKeieiJumbiKinSonkinsannyu, only for years
                        ' before the cut-over.
                        YochiAsshukugakuSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("NoyochiAsshukuGakuSonkinsannyu"))
                        KukoSeibiJumbiKinSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("KukoSeibiJumbiKinSonkinsannyu"))
                        ChubuKukoSeibiJumbiKinSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ChubuKukoSeibiJumbiKinSonkinsannyu"))
                        SaitoshiJumbiKinSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("SaitoshiJumbiKinSonkinsannyu"))
                        TokubetsuJigyoEkikinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("TokubetsuJigyoEkikinsannyu"))
                        TokubetsuJigyoSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("TokubetsuJigyoSonkinsannyu"))
                        ForeignKimatsuJugyosha = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ForeignKimatsuJugyosha"))
                        ForeignKimatsuSoJugyosha = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ForeignKimatsuSoJugyosha"))
                        SaikutsuSanteiShotokuGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("SaikutsuSanteiShotokuGaku"))
                        SaikutsuSeisanhinShunyuGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("SaikutsuSeisanhinShunyuGaku"))
                        SaikutsuKobutsuGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("SaikutsuKobutsuGaku"))
                        NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu"))
                        ' PatentJotoSpecialKojoSogaku enters only the HtsC06x05Edit rule for years
                        ' from the cut-over on.
                        PatentJotoSpecialKojoSogaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("PatentJotoSpecialKojoSogaku"))

                    End If

                    ' The Hon_ set repeats the reads above for the "1" row, without the two
                    ' post-cut-over-only amounts. The HtsC06x05Edit rules decide a "1" filer on
                    ' whether the row exists, not on these values.
                    Dim Hon_KasanBumpaiChoseiForeign As Decimal = 0
                    Dim Hon_KasanForeignZeigaku As Decimal = 0
                    Dim Hon_KasanItenShisanJotoRiekiGaku As Decimal = 0
                    Dim Hon_GenzanJigyoShotokuForeignZeigaku As Decimal = 0
                    Dim Hon_GenzanTokuteiHojinHaitoGaku As Decimal = 0
                    Dim Hon_GenzanTokuteiShintakuBumpaiGaku As Decimal = 0
                    Dim Hon_GenzanItenShisanJotoSonshitsuGaku As Decimal = 0
                    Dim Hon_ForeignKizokuShotoku As Decimal = 0
                    Dim Hon_HikazeiSubTotal As Decimal = 0
                    Dim Hon_ShinKoshoTankoSpecialKojo As Decimal = 0
                    Dim Hon_NogyoKeieiJumbiKinSonkinsannyu As Decimal = 0
                    Dim Hon_NoyochiAsshukuGakuSonkinsannyu As Decimal = 0
                    Dim Hon_KukoSeibiJumbiKinSonkinsannyu As Decimal = 0
                    Dim Hon_ChubuKukoSeibiJumbiKinSonkinsannyu As Decimal = 0
                    Dim Hon_SaitoshiJumbiKinSonkinsannyu As Decimal = 0
                    Dim Hon_TokubetsuJigyoEkikinsannyu As Decimal = 0
                    Dim Hon_TokubetsuJigyoSonkinsannyu As Decimal = 0
                    Dim Hon_ForeignKimatsuJugyosha As Decimal = 0
                    Dim Hon_ForeignKimatsuSoJugyosha As Decimal = 0
                    Dim Hon_SaikutsuSanteiShotokuGaku As Decimal = 0
                    Dim Hon_SaikutsuSeisanhinShunyuGaku As Decimal = 0
                    Dim Hon_SaikutsuKobutsuGaku As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    ' This reassignment is what the Sono2 HtsC06x05Edit rule tests later. For a
                    ' Sono2 filer, any M_HtsC06x05 row with JigyoYoshikiKbn "1" is enough,
                    ' whatever its amounts.
                    jyutugamenArr = reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05.Select(selectFilter)
                    If 0 < jyutugamenArr.Length Then
                        Hon_KasanBumpaiChoseiForeign = NullReplace.NDec( _
                                                            jyutugamenArr(0)("KasanBumpaiChoseiForeignGaku"))
                        Hon_KasanForeignZeigaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("KasanForeignZeigaku"))
                        Hon_KasanItenShisanJotoRiekiGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("KasanItenShisanJotoRiekiGaku"))
                        Hon_GenzanJigyoShotokuForeignZeigaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("GenzanJigyoShotokuForeignZeigaku"))
                        Hon_GenzanTokuteiHojinHaitoGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("GenzanTokuteiHojinHaitoGaku"))
                        Hon_GenzanTokuteiShintakuBumpaiGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("GenzanTokuteiShintakuBumpaiGaku"))
                        Hon_GenzanItenShisanJotoSonshitsuGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("GenzanItenShisanJotoSonshitsuGaku"))
                        Hon_ForeignKizokuShotoku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ForeignKizokuShotoku"))
                        Hon_HikazeiSubTotal = NullReplace.NDec( _
                                                            jyutugamenArr(0)("HikazeiSubTotal"))
                        Hon_ShinKoshoTankoSpecialKojo = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ShinKoshoTankoSpecialKojo"))
                        Hon_NogyoKeieiJumbiKinSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("NogyoKeieiJumbiKinSonkinsannyu"))
                        Hon_NoyochiAsshukuGakuSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("NoyochiAsshukuGakuSonkinsannyu"))
                        Hon_KukoSeibiJumbiKinSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("KukoSeibiJumbiKinSonkinsannyu"))
                        Hon_ChubuKukoSeibiJumbiKinSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ChubuKukoSeibiJumbiKinSonkinsannyu"))
                        Hon_SaitoshiJumbiKinSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("SaitoshiJumbiKinSonkinsannyu"))
                        Hon_TokubetsuJigyoEkikinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("TokubetsuJigyoEkikinsannyu"))
                        Hon_TokubetsuJigyoSonkinsannyu = NullReplace.NDec( _
                                                            jyutugamenArr(0)("TokubetsuJigyoSonkinsannyu"))
                        Hon_ForeignKimatsuJugyosha = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ForeignKimatsuJugyosha"))
                        Hon_ForeignKimatsuSoJugyosha = NullReplace.NDec( _
                                                            jyutugamenArr(0)("ForeignKimatsuSoJugyosha"))
                        Hon_SaikutsuSanteiShotokuGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("SaikutsuSanteiShotokuGaku"))
                        Hon_SaikutsuSeisanhinShunyuGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("SaikutsuSeisanhinShunyuGaku"))
                        Hon_SaikutsuKobutsuGaku = NullReplace.NDec( _
                                                            jyutugamenArr(0)("SaikutsuKobutsuGaku"))
                    End If

                    '----------
                    ' HtsC06x05x02
                    Dim SeidoChoseiJyoudanigaikaHojinToukikaZeigaku As Decimal = 0
                    Dim SeidoChoseiGedanigaikaHojinToukiKazeiJyoutoSoushotokuGaku As Decimal = 0
                    Dim KojoTotal As Decimal = 0
                    Dim ShihonGenshoTotal As Decimal = 0
                    Dim ShihonZokaTotal As Decimal = 0

                    ' M_HtsC06x05x02 follows the same two-pass pattern, with the "0" row in the
                    ' plain variables and the "1" row in the Hon variables. HtsC06x05x02Edit
                    ' itself is listed on kihonGaikeiKazeiKbn alone.
                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    Dim ichiranArr() As DataRow = reportData.HtsPrintResultClass.HtsC06x05x02ResultData.M_HtsC06x05x02.Select(selectFilter)
                    If 0 < ichiranArr.Length Then

                        SeidoChoseiJyoudanigaikaHojinToukikaZeigaku = NullReplace.NDec( _
                                                            ichiranArr(0)("ShuekiHaibunGaku"))
                        SeidoChoseiGedanigaikaHojinToukiKazeiJyoutoSoushotokuGaku = NullReplace.NDec( _
                                                            ichiranArr(0)("KazeiStandardFukakachiGaku"))
                        KojoTotal = NullReplace.NDec( _
                                                            ichiranArr(0)("KojoTotal"))
                        ShihonGenshoTotal = NullReplace.NDec( _
                                                            ichiranArr(0)("ShihonGenshoTotal"))
                        ShihonZokaTotal = NullReplace.NDec( _
                                                            ichiranArr(0)("ShihonZokaTotal"))

                    End If

                    Dim SeidoChoseiJyoudanigaikaHojinToukikaZeigakuHon As Decimal = 0
                    Dim SeidoChoseiGedanigaikaHojinToukiKazeiJyoutoSoushotokuGakuHon As Decimal = 0
                    Dim Hon_KojoTotal As Decimal = 0
                    Dim Hon_ShihonGenshoTotal As Decimal = 0
                    Dim Hon_ShihonZokaTotal As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    ichiranArr = reportData.HtsPrintResultClass.HtsC06x05x02ResultData.M_HtsC06x05x02.Select(selectFilter)
                    If 0 < ichiranArr.Length Then

                        SeidoChoseiJyoudanigaikaHojinToukikaZeigakuHon = NullReplace.NDec( _
                                                            ichiranArr(0)("ShuekiHaibunGaku"))
                        SeidoChoseiGedanigaikaHojinToukiKazeiJyoutoSoushotokuGakuHon = NullReplace.NDec( _
                                                            ichiranArr(0)("KazeiStandardFukakachiGaku"))
                        Hon_KojoTotal = NullReplace.NDec( _
                                                            ichiranArr(0)("KojoTotal"))
                        Hon_ShihonGenshoTotal = NullReplace.NDec( _
                                                            ichiranArr(0)("ShihonGenshoTotal"))
                        Hon_ShihonZokaTotal = NullReplace.NDec( _
                                                            ichiranArr(0)("ShihonZokaTotal"))

                    End If

                    '----------
                    ' HtsC06x05x02x02
                    Dim Hyou5_28_09_KyuyoGaku As Decimal = 0
                    ' Each Flg comes from the Kbn column beside its amount, for example
                    ' ForeignHoshuKyuyoGakuKbn beside ForeignHoshuKyuyoGaku, and is read with
                    ' NBool.
                    Dim Hyou5_28_09_KyuyoGakuFlg As Boolean = False
                    Dim Hyou5_28_09_JunShiharaiRishiGaku As Decimal = 0
                    Dim Hyou5_28_09_JunShiharaiRishiGakuFlg As Boolean = False
                    Dim Hyou5_28_09_JunShiharaiShichakuGaku As Decimal = 0
                    Dim Hyou5_28_09_JunShiharaiShinchakuGakuFlg As Boolean = False

                    ' These two Foreign amounts have no flag. They count whenever they are nonzero
                    ' in the HtsC06x05x02x02Edit rule.
                    Dim Hyou5_28_09_TannendoSonekiGaku As Decimal = 0
                    Dim Hyou5_28_09_KimatsuJugyosha As Decimal = 0

                    ' The Hikazei Ringyo, Kobutsu and Nogyo groups and the Santei group each hold
                    ' a HoshuKyuyo, a JunShiharaiRishi and a JunShiharaiChinshaku amount from the
                    ' matching columns.
                    Dim Hikazei_RingyoKyuyoGaku_09 As Decimal = 0
                    Dim Hikazei_RingyoJunShiharaiRishiGaku_09 As Decimal = 0
                    Dim Hikazei_RingyoJunShiharaiShinchakuGaku_09 As Decimal = 0

                    Dim Hikazei_Kobutsu_KyuyoGaku_09 As Decimal = 0
                    Dim Hikazei_Kobutsu_JunShiharaiRishiGaku_09 As Decimal = 0
                    Dim Hikazei_Kobutsu_JunShiharaiShinchakuGaku_09 As Decimal = 0

                    Dim Hikazei_Nogyo_KyuyoGaku_09 As Decimal = 0
                    Dim Hikazei_Nogyo_JunShiharaiRishiGaku_09 As Decimal = 0
                    Dim Hikazei_Nogyo_JunShiharaiShinchakuGaku_09 As Decimal = 0

                    Dim Hikazei_Santei_KyuyoGaku_09 As Decimal = 0
                    Dim Hikazei_Santei_JunShiharaiRishiGaku_09 As Decimal = 0
                    Dim Hikazei_Santei_JunShiharaiShinchakuGaku_09 As Decimal = 0

                    Dim SeisanShunyuGaku_09 As Decimal = 0
                    Dim HojinKazeiStandardKobutsuGaku_09 As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    ' ichi2Arr is reused for the "1" pass further down, the same pattern as
                    ' jyutugamenArr.
                    Dim ichi2Arr() As DataRow = reportData.HtsPrintResultClass.HtsC06x05x02x02ResultData.M_HtsC06x05x02x02.Select(selectFilter)
                    If 0 < ichi2Arr.Length Then

                        Hyou5_28_09_KyuyoGaku = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignHoshuKyuyoGaku"))

                        Hyou5_28_09_KyuyoGakuFlg = NullReplace.NBool( _
                                                            ichi2Arr(0)("ForeignHoshuKyuyoGakuKbn"))

                        Hyou5_28_09_JunShiharaiRishiGaku = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignJunShiharaiRishiGaku"))

                        Hyou5_28_09_JunShiharaiRishiGakuFlg = NullReplace.NBool( _
                                                            ichi2Arr(0)("ForeignJunShiharaiRishiGakuKbn"))

                        ' Hyou5_28_09_JunShiharaiShichakuGaku takes the
                        ' ForeignJunShiharaiChinshakuGaku column. Its flag comes from
                        ' ForeignJunShiharaiChinshakuGakuKbn.
                        Hyou5_28_09_JunShiharaiShichakuGaku = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignJunShiharaiChinshakuGaku"))

                        Hyou5_28_09_JunShiharaiShinchakuGakuFlg = NullReplace.NBool( _
                                                            ichi2Arr(0)("ForeignJunShiharaiChinshakuGakuKbn"))

                        Hyou5_28_09_TannendoSonekiGaku = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignTannendoSonekiGaku"))

                        Hyou5_28_09_KimatsuJugyosha = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignKimatsuJugyosha"))

                        Hikazei_RingyoKyuyoGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiRingyoHoshuKyuyoGaku"))
                        Hikazei_RingyoJunShiharaiRishiGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiRingyoJunShiharaiRishiGaku"))
                        Hikazei_RingyoJunShiharaiShinchakuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiRingyoJunShiharaiChinshakuGaku"))

                        Hikazei_Kobutsu_KyuyoGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiKobutsuHoshuKyuyoGaku"))

                        Hikazei_Kobutsu_JunShiharaiRishiGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiKobutsuJunShiharaiRishiGaku"))
                        Hikazei_Kobutsu_JunShiharaiShinchakuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiKobutsuJunShiharaiChinshakuGaku"))

                        Hikazei_Nogyo_KyuyoGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiNogyoHoshuKyuyoGaku"))

                        Hikazei_Nogyo_JunShiharaiRishiGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiNogyoJunShiharaiRishiGaku"))
                        Hikazei_Nogyo_JunShiharaiShinchakuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiNogyoJunShiharaiChinshakuGaku"))

                        Hikazei_Santei_KyuyoGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("SanteiHoshuKyuyoGaku"))
                        Hikazei_Santei_JunShiharaiRishiGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("SanteiJunShiharaiRishiGaku"))

                        Hikazei_Santei_JunShiharaiShinchakuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("SanteiJunShiharaiChinshakuGaku"))


                        ' SeisanShunyuGaku and KazeiStandardKobutsuGaku complete the nineteen
                        ' "0"-row terms tested for HtsC06x05x02x02Edit: three flagged amounts, two
                        ' Foreign amounts, twelve Hikazei or Santei amounts and these two.
                        SeisanShunyuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("SeisanShunyuGaku"))

                        HojinKazeiStandardKobutsuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("KazeiStandardKobutsuGaku"))

                    End If

                    ' All nineteen Hon_ values start at 0 or False, so a missing "1" row cannot
                    ' make HtsC06x05x02x02Edit qualify.
                    Dim Hon_Hyou5_28_09_KyuyoGaku As Decimal = 0
                    Dim Hon_Hyou5_28_09_KyuyoGakuFlg As Boolean = False
                    Dim Hon_Hyou5_28_09_JunShiharaiRishiGaku As Decimal = 0
                    Dim Hon_Hyou5_28_09_JunShiharaiRishiGakuFlg As Boolean = False
                    Dim Hon_Hyou5_28_09_JunShiharaiShichakuGaku As Decimal = 0
                    Dim Hon_Hyou5_28_09_JunShiharaiShinchakuGakuFlg As Boolean = False

                    Dim Hon_Hyou5_28_09_TannendoSonekiGaku As Decimal = 0
                    Dim Hon_Hyou5_28_09_KimatsuJugyosha As Decimal = 0

                    Dim Hon_Hikazei_RingyoKyuyoGaku_09 As Decimal = 0
                    Dim Hon_Hikazei_RingyoJunShiharaiRishiGaku_09 As Decimal = 0
                    Dim Hon_Hikazei_RingyoJunShiharaiShinchakuGaku_09 As Decimal = 0

                    Dim Hon_Hikazei_Kobutsu_KyuyoGaku_09 As Decimal = 0
                    Dim Hon_Hikazei_Kobutsu_JunShiharaiRishiGaku_09 As Decimal = 0
                    Dim Hon_Hikazei_Kobutsu_JunShiharaiShinchakuGaku_09 As Decimal = 0

                    Dim Hon_Hikazei_Nogyo_KyuyoGaku_09 As Decimal = 0
                    Dim Hon_Hikazei_Nogyo_JunShiharaiRishiGaku_09 As Decimal = 0
                    Dim Hon_Hikazei_Nogyo_JunShiharaiShinchakuGaku_09 As Decimal = 0

                    Dim Hon_Hikazei_Santei_KyuyoGaku_09 As Decimal = 0
                    Dim Hon_Hikazei_Santei_JunShiharaiRishiGaku_09 As Decimal = 0
                    Dim Hon_Hikazei_Santei_JunShiharaiShinchakuGaku_09 As Decimal = 0

                    Dim Hon_SeisanShunyuGaku_09 As Decimal = 0
                    Dim Hon_HojinKazeiStandardKobutsuGaku_09 As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    ichi2Arr = reportData.HtsPrintResultClass.HtsC06x05x02x02ResultData.M_HtsC06x05x02x02.Select(selectFilter)
                    If 0 < ichi2Arr.Length Then

                        Hon_Hyou5_28_09_KyuyoGaku = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignHoshuKyuyoGaku"))

                        Hon_Hyou5_28_09_KyuyoGakuFlg = NullReplace.NBool( _
                                                            ichi2Arr(0)("ForeignHoshuKyuyoGakuKbn"))

                        Hon_Hyou5_28_09_JunShiharaiRishiGaku = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignJunShiharaiRishiGaku"))
                        Hon_Hyou5_28_09_JunShiharaiRishiGakuFlg = NullReplace.NBool( _
                                                            ichi2Arr(0)("ForeignJunShiharaiRishiGakuKbn"))

                        Hon_Hyou5_28_09_JunShiharaiShichakuGaku = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignJunShiharaiChinshakuGaku"))

                        Hon_Hyou5_28_09_JunShiharaiShinchakuGakuFlg = NullReplace.NBool( _
                                                            ichi2Arr(0)("ForeignJunShiharaiChinshakuGakuKbn"))

                        Hon_Hyou5_28_09_TannendoSonekiGaku = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignTannendoSonekiGaku"))

                        Hon_Hyou5_28_09_KimatsuJugyosha = NullReplace.NDec( _
                                                            ichi2Arr(0)("ForeignKimatsuJugyosha"))

                        Hon_Hikazei_RingyoKyuyoGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiRingyoHoshuKyuyoGaku"))

                        Hon_Hikazei_RingyoJunShiharaiRishiGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiRingyoJunShiharaiRishiGaku"))
                        Hon_Hikazei_RingyoJunShiharaiShinchakuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiRingyoJunShiharaiChinshakuGaku"))

                        Hon_Hikazei_Kobutsu_KyuyoGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiKobutsuHoshuKyuyoGaku"))

                        Hon_Hikazei_Kobutsu_JunShiharaiRishiGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiKobutsuJunShiharaiRishiGaku"))
                        Hon_Hikazei_Kobutsu_JunShiharaiShinchakuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiKobutsuJunShiharaiChinshakuGaku"))
                        Hon_Hikazei_Nogyo_KyuyoGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiNogyoHoshuKyuyoGaku"))

                        Hon_Hikazei_Nogyo_JunShiharaiRishiGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiNogyoJunShiharaiRishiGaku"))
                        Hon_Hikazei_Nogyo_JunShiharaiShinchakuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("HikazeiNogyoJunShiharaiChinshakuGaku"))

                        Hon_Hikazei_Santei_KyuyoGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("SanteiHoshuKyuyoGaku"))
                        Hon_Hikazei_Santei_JunShiharaiRishiGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("SanteiJunShiharaiRishiGaku"))

                        Hon_Hikazei_Santei_JunShiharaiShinchakuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("SanteiJunShiharaiChinshakuGaku"))

                        Hon_SeisanShunyuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("SeisanShunyuGaku"))

                        Hon_HojinKazeiStandardKobutsuGaku_09 = NullReplace.NDec( _
                                                            ichi2Arr(0)("KazeiStandardKobutsuGaku"))

                    End If

                    '----------
                    ' HtsC06x05x02x03
                    Dim ShotokuHaibunGaku05_28_17 As Decimal = 0
                    ' M_HtsC06x05x02x03 is not filtered by JigyoYoshikiKbn. Row 0 is read whatever
                    ' its value, and there is no Hon_ set for these six amounts.
                    Dim HojinSoshototuGaku As Decimal = 0
                    Dim SonekiOutputED3 As Decimal = 0
                    Dim TokureiHoGaku As Decimal = 0
                    Dim TokureiChoboGaku As Decimal = 0
                    Dim ForeignSashihikiGaku As Decimal = 0

                    If Not reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03.Count = 0 Then
                        ' Local names differ from the columns here too. ShotokuHaibunGaku05_28_17
                        ' takes ShunyuOtherShihonkin, HojinSoshototuGaku takes
                        ' TokuteiKogaishaKabushikiKojoGaku, and SonekiOutputED3 takes
                        ' HikazeiKojoGaku.
                        ShotokuHaibunGaku05_28_17 = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).ShunyuOtherShihonkin)
                        HojinSoshototuGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).TokuteiKogaishaKabushikiKojoGaku)
                        SonekiOutputED3 = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).HikazeiKojoGaku)
                        TokureiHoGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).TokureiHoGaku)
                        TokureiChoboGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).TokureiChoboGaku)
                        ForeignSashihikiGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).ForeignSashihikiGaku)
                    End If

                    '----------
                    ' HtsC06x05x02x04
                    Dim Daigo_06_05_02_04_TokuteiKabuChouboRito As Decimal = 0

                    If reportData.HtsPrintResultClass.HtsC06x05x02x04ResultData.M_HtsC06x05x02x04.Count <> 0 Then
                        ' This is row 0's TokuteiKabuChoboRate, again with no JigyoYoshikiKbn
                        ' filter. It is compared with 50 together with kihonGaikeiKazeiKbn.
                        Daigo_06_05_02_04_TokuteiKabuChouboRito = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x04ResultData.M_HtsC06x05x02x04(0).TokuteiKabuChoboRate)
                    End If

                    '----------
                    ' HtsC06x05x03
                    Dim KyuyoSubShokei As Decimal = 0
                    Dim KyuyoKagensanGaku As Decimal = 0
                    Dim KakekinTotal As Decimal = 0
                    Dim HaraiTotal As Decimal = 0
                    Dim Sae06_05_06_03Output20 As Decimal = 0
                    Dim ShukkaKibun As Decimal = 0
                    Dim HakenTotal As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    ' HtsC06x05x03DenEdit is listed on kihonGaikeiKazeiKbn alone, whatever the
                    ' amounts read from this table are.
                    Dim kakuninArr() As DataRow = reportData.HtsPrintResultClass.HtsC06x05x03ResultData.M_HtsC06x05x03.Select(selectFilter)
                    If 0 < kakuninArr.Length Then

                        KyuyoSubShokei = NullReplace.NDec( _
                                                            kakuninArr(0)("KyuyoSubShokei"))

                        KyuyoKagensanGaku = NullReplace.NDec( _
                                                            kakuninArr(0)("KyuyoKagenzanGaku"))

                        KakekinTotal = NullReplace.NDec( _
                                                            kakuninArr(0)("KakekinTotal"))

                        HaraiTotal = NullReplace.NDec( _
                                                            kakuninArr(0)("HaraiTotal"))

                        ' Column mapping for this table: Sae06_05_06_03Output20 takes
                        ' RodoHakenmotoShiharaiTotal, ShukkaKibun takes RodoshaShiharaiTotal, and
                        ' HakenTotal takes RodoHakensakiShiharaiTotal.
                        Sae06_05_06_03Output20 = NullReplace.NDec( _
                                                            kakuninArr(0)("RodoHakenmotoShiharaiTotal"))

                        ShukkaKibun = NullReplace.NDec( _
                                                            kakuninArr(0)("RodoshaShiharaiTotal"))

                        HakenTotal = NullReplace.NDec( _
                                                            kakuninArr(0)("RodoHakensakiShiharaiTotal"))

                    End If

                    Dim Hon_KyuyoSubShokei As Decimal = 0
                    Dim Hon_KyuyoKagensanGaku As Decimal = 0
                    Dim Hon_KakekinTotal As Decimal = 0
                    Dim Hon_HaraiTotal As Decimal = 0
                    Dim Hon_Sae06_05_06_03Output20 As Decimal = 0
                    Dim Hon_ShukkaKibun As Decimal = 0
                    Dim Hon_HakenTotal As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    kakuninArr = reportData.HtsPrintResultClass.HtsC06x05x03ResultData.M_HtsC06x05x03.Select(selectFilter)
                    If 0 < kakuninArr.Length Then

                        Hon_KyuyoSubShokei = NullReplace.NDec( _
                                                            kakuninArr(0)("KyuyoSubShokei"))

                        Hon_KyuyoKagensanGaku = NullReplace.NDec( _
                                                            kakuninArr(0)("KyuyoKagenzanGaku"))

                        Hon_KakekinTotal = NullReplace.NDec( _
                                                            kakuninArr(0)("KakekinTotal"))

                        Hon_HaraiTotal = NullReplace.NDec( _
                                                            kakuninArr(0)("HaraiTotal"))

                        Hon_Sae06_05_06_03Output20 = NullReplace.NDec( _
                                                            kakuninArr(0)("RodoHakenmotoShiharaiTotal"))

                        Hon_ShukkaKibun = NullReplace.NDec( _
                                                            kakuninArr(0)("RodoshaShiharaiTotal"))

                        Hon_HakenTotal = NullReplace.NDec( _
                                                            kakuninArr(0)("RodoHakensakiShiharaiTotal"))

                    End If

                    '----------
                    ' HtsC06x05x03x02
                    Dim HakenmototoShiharaiTotal As Decimal = 0
                    Dim HakensakiKyuyoHosyuTotal As Decimal = 0
                    Dim HakensakiHaraiTotalB As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    ' These three amounts and their Hon_ counterparts are the six tested for
                    ' HtsC06x05x03x02Edit. Any one of them being nonzero is enough when
                    ' kihonGaikeiKazeiKbn is set.
                    Dim oon3Arr() As DataRow = reportData.HtsPrintResultClass.HtsC06x05x03x02ResultData.M_HtsC06x05x03x02.Select(selectFilter)
                    If 0 < oon3Arr.Length Then

                        HakenmototoShiharaiTotal = NullReplace.NDec( _
                                                            oon3Arr(0)("HakenmotoShiharaiTotal"))

                        HakensakiKyuyoHosyuTotal = NullReplace.NDec( _
                                                            oon3Arr(0)("HakensakiRodoHoshuKyuyoTotal"))

                        HakensakiHaraiTotalB = NullReplace.NDec( _
                                                            oon3Arr(0)("HakensakiShiharaiTotal"))

                    End If

                    Dim Hon_HakenmototoShiharaiTotal As Decimal = 0
                    Dim Hon_HakensakiKyuyoHosyuTotal As Decimal = 0
                    Dim Hon_HakensakiHaraiTotalB As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    oon3Arr = reportData.HtsPrintResultClass.HtsC06x05x03x02ResultData.M_HtsC06x05x03x02.Select(selectFilter)
                    If 0 < oon3Arr.Length Then

                        Hon_HakenmototoShiharaiTotal = NullReplace.NDec( _
                                                            oon3Arr(0)("HakenmotoShiharaiTotal"))

                        Hon_HakensakiKyuyoHosyuTotal = NullReplace.NDec( _
                                                            oon3Arr(0)("HakensakiRodoHoshuKyuyoTotal"))

                        Hon_HakensakiHaraiTotalB = NullReplace.NDec( _
                                                            oon3Arr(0)("HakensakiShiharaiTotal"))

                    End If

                    '----------
                    ' HtsC06x05x04
                    Dim ShiharaiRishiTotal As Decimal = 0
                    Dim UketoriRishiTotal As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    ' As with M_HtsC06x05x03, HtsC06x05x04Edit and HtsC06x05x05Edit are listed on
                    ' kihonGaikeiKazeiKbn alone, whatever the interest and rent totals read here
                    ' and from M_HtsC06x05x05.
                    Dim ken06_05_04Arr() As DataRow = reportData.HtsPrintResultClass.HtsC06x05x04ResultData.M_HtsC06x05x04.Select(selectFilter)
                    If 0 < ken06_05_04Arr.Length Then

                        ShiharaiRishiTotal = NullReplace.NDec( _
                                                            ken06_05_04Arr(0)("ShiharaiRishiTotal"))

                        UketoriRishiTotal = NullReplace.NDec( _
                                                            ken06_05_04Arr(0)("UketoriRishiTotal"))

                    End If

                    Dim Hon_ShiharaiRishiTotal As Decimal = 0
                    Dim Hon_UketoriRishiTotal As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    ken06_05_04Arr = reportData.HtsPrintResultClass.HtsC06x05x04ResultData.M_HtsC06x05x04.Select(selectFilter)
                    If 0 < ken06_05_04Arr.Length Then

                        Hon_ShiharaiRishiTotal = NullReplace.NDec( _
                                                            ken06_05_04Arr(0)("ShiharaiRishiTotal"))

                        Hon_UketoriRishiTotal = NullReplace.NDec( _
                                                            ken06_05_04Arr(0)("UketoriRishiTotal"))

                    End If

                    '----------
                    ' HtsC06x05x05
                    Dim ShiharaiChinshakuTotal As Decimal = 0
                    Dim UketoriChinshakuTotal As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    Dim ken06_05_05Arr() As DataRow = reportData.HtsPrintResultClass.HtsC06x05x05ResultData.M_HtsC06x05x05.Select(selectFilter)
                    If 0 < ken06_05_05Arr.Length Then

                        ShiharaiChinshakuTotal = NullReplace.NDec( _
                                                            ken06_05_05Arr(0)("ShiharaiChinshakuTotal"))

                        UketoriChinshakuTotal = NullReplace.NDec( _
                                                            ken06_05_05Arr(0)("UketoriChinshakuTotal"))

                    End If

                    Dim Hon_ShiharaiChinshakuTotal As Decimal = 0
                    Dim Hon_UketoriChinshakuTotal As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    ken06_05_05Arr = reportData.HtsPrintResultClass.HtsC06x05x05ResultData.M_HtsC06x05x05.Select(selectFilter)
                    If 0 < ken06_05_05Arr.Length Then

                        Hon_ShiharaiChinshakuTotal = NullReplace.NDec( _
                                                            ken06_05_05Arr(0)("ShiharaiChinshakuTotal"))

                        Hon_UketoriChinshakuTotal = NullReplace.NDec( _
                                                            ken06_05_05Arr(0)("UketoriChinshakuTotal"))

                    End If

                    '----------
                    ' HtsC06x05x06x03
                    Dim FukakachiKojogaku As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    ' FukakachiKojogaku comes from the "0" row and Hon_FukakachiKojogaku from the
                    ' "1" row. Only strictly positive values count in the HtsC06x05x06x03Edit
                    ' test.
                    Dim small_ken06_05_06_03Arr() As DataRow = reportData.HtsPrintResultClass.HtsC06x05x06x03ResultData.M_HtsC06x05x06x03.Select(selectFilter)
                    If 0 < small_ken06_05_06_03Arr.Length Then

                        FukakachiKojogaku = NullReplace.NDec( _
                                                            small_ken06_05_06_03Arr(0)("FukakachiKojogaku"))


                    End If

                    Dim Hon_FukakachiKojogaku As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    small_ken06_05_06_03Arr = reportData.HtsPrintResultClass.HtsC06x05x06x03ResultData.M_HtsC06x05x06x03.Select(selectFilter)
                    If 0 < small_ken06_05_06_03Arr.Length Then

                        Hon_FukakachiKojogaku = NullReplace.NDec( _
                                                            small_ken06_05_06_03Arr(0)("FukakachiKojogaku"))

                    End If

                    '----------
                    ' HtsC06x09
                    Dim ConsolidatedKessonK As Decimal = 0
                    Dim ConsolidatedKessongaku As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    ' ToukibunKojoMisaiKessonTotal and ToukibunKojoMisaiKessonGaku, read from both
                    ' rows, are the four amounts that decide HtsC06x09Edit.
                    Dim zan09Arr() As DataRow = reportData.HtsPrintResultClass.HtsC06x09ResultData.M_HtsC06x09.Select(selectFilter)
                    If 0 < zan09Arr.Length Then

                        ConsolidatedKessonK = NullReplace.NDec( _
                                                            zan09Arr(0)("ToukibunKojoMisaiKessonTotal"))

                        ConsolidatedKessongaku = NullReplace.NDec( _
                                                            zan09Arr(0)("ToukibunKojoMisaiKessonGaku"))
                    End If

                    Dim Hon_ConsolidatedKessonK As Decimal = 0
                    Dim Hon_ConsolidatedKessongaku As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    zan09Arr = reportData.HtsPrintResultClass.HtsC06x09ResultData.M_HtsC06x09.Select(selectFilter)
                    If 0 < zan09Arr.Length Then

                        Hon_ConsolidatedKessonK = NullReplace.NDec( _
                                                            zan09Arr(0)("ToukibunKojoMisaiKessonTotal"))

                        Hon_ConsolidatedKessongaku = NullReplace.NDec( _
                                                            zan09Arr(0)("ToukibunKojoMisaiKessonGaku"))
                    End If

                    '----------
                    ' HtsC06x11
                    Dim KessoganiinsantouB As Decimal = 0
                    Dim KessoganiinsantouY As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6go & "'")
                    ' TokiKojoGakuJodan goes into the variable ending in B and TokiKojoGakuGedan
                    ' into the one ending in Y, for each of the two rows.
                    Dim lack11Arr() As DataRow = reportData.HtsPrintResultClass.HtsC06x11ResultData.M_HtsC06x11.Select(selectFilter)
                    If 0 < lack11Arr.Length Then
                        KessoganiinsantouB = NullReplace.NDec( _
                                                        lack11Arr(0)("TokiKojoGakuJodan"))

                        KessoganiinsantouY = NullReplace.NDec( _
                                                            lack11Arr(0)("TokiKojoGakuGedan"))
                    End If

                    Dim Hon_KessoganiinsantouB As Decimal = 0
                    Dim Hon_KessoganiinsantouY As Decimal = 0

                    selectFilter = String.Format("JigyoYoshikiKbn = '" & JigyoYoshikiKbn6goSono2 & "'")
                    lack11Arr = reportData.HtsPrintResultClass.HtsC06x11ResultData.M_HtsC06x11.Select(selectFilter)
                    If 0 < lack11Arr.Length Then

                        Hon_KessoganiinsantouB = NullReplace.NDec( _
                                                            lack11Arr(0)("TokiKojoGakuJodan"))

                        Hon_KessoganiinsantouY = NullReplace.NDec( _
                                                        lack11Arr(0)("TokiKojoGakuGedan"))
                    End If

                    '----------
                    ' 帳票作成区分
                    Dim TransitionSaveFlag14 As Boolean = False

                    ' TransitionSaveFlag14 is True when any row of the form table matching the
                    ' base JigyoYoshikiKbn has ChohyoSakuseiKbn set: M_HtsC06 for "0",
                    ' M_HtsC06Sono2 otherwise. It alone decides HtsC06x14Edit.
                    If kihonJigyoYoshikiKbn = JigyoYoshikiKbn6go Then
                        ' With no M_HtsC06 rows, TransitionSaveFlag14 stays False and
                        ' HtsC06x14Edit is not listed.
                        If reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06.Count = 0 Then
                            'データなし
                        Else
                            ' The loop only asks whether some row has ChohyoSakuseiKbn True. Exit
                            ' For stops at the first such row; for example, rows False, True,
                            ' False stop at index 1.
                            For i As Integer = 0 To _
                                reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06.Count - 1
                                If reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06(i).ChohyoSakuseiKbn Then
                                    TransitionSaveFlag14 = True
                                    Exit For
                                End If
                            Next
                        End If
                    Else
                        ' This branch also serves "" (no base-info row), which matches the Sono2
                        ' form choice made for the same case.
                        If reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2.Count = 0 Then
                            'データなし
                        Else
                            For i As Integer = 0 To _
                                reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2.Count - 1
                                If reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2(i).ChohyoSakuseiKbn Then
                                    TransitionSaveFlag14 = True
                                    Exit For
                                End If
                            Next
                        End If
                    End If

                    '----------
                    ' HtsC07x02
                    Dim SeireiDofukenTekiyoUmu As Boolean = False
                    Dim SeireiShichosonTekiyoUmu As Boolean = False
                    Dim TokiKojoForeignZeiJodan As Decimal = 0
                    Dim TokiKojoForeignZeiGedan As Decimal = 0
                    Dim YokukiKeiTokuretsuZeigakuSonekingaku As Decimal = 0
                    Dim YokukiKeikeiZeigakuSonekiNikinbiSonekisho As Decimal = 0

                    With reportData.HtsPrintResultClass.HtsC07x02ResultData
                        If .M_HtsC07x02.Count <> 0 Then

                            ' SeireiDofukenTekiyoUmu later gates HtsC07x02x02DenEdit, and
                            ' SeireiShichosonTekiyoUmu gates HtsC20x04x02DenEdit.
                            SeireiDofukenTekiyoUmu = .M_HtsC07x02(0).SeireiDofukenTekiyoUmu
                            SeireiShichosonTekiyoUmu = .M_HtsC07x02(0).SeireiShichosonTekiyoUmu

                            ' The Jodan amounts drive Sono1, Jodan and Gedan together drive Sono2,
                            ' and the Gedan pair alone drives HtsC20x04DenEdit.
                            TokiKojoForeignZeiJodan = .M_HtsC07x02(0).TokiKojoForeignZeiJodan
                            TokiKojoForeignZeiGedan = .M_HtsC07x02(0).TokiKojoForeignZeiGedan

                            ' YokukiKeiTokuretsuZeigakuSonekingaku holds the
                            ' YokukiKurikoshigakuYokukiKeiJodan column, and the next variable
                            ' holds the Gedan column of the same pair.
                            YokukiKeiTokuretsuZeigakuSonekingaku = .M_HtsC07x02(0).YokukiKurikoshigakuYokukiKeiJodan
                            YokukiKeikeiZeigakuSonekiNikinbiSonekisho = .M_HtsC07x02(0).YokukiKurikoshigakuYokukiKeiGedan

                        End If
                    End With

                    '-----------------
                    ' HtsC07x02x01：余裕額の集計
                    Dim YosanTotalKokuzei_A1_Toki As Decimal = 0
                    Dim YosanTotalKokuzei_A1_Yoku As Decimal = 0
                    Dim YosanTotalTodofuken_B1_Toki As Decimal = 0
                    Dim YosanTotalTodofuken_B1_Yoku As Decimal = 0
                    Dim YosanTotalShichoson_C1_Toki As Decimal = 0
                    Dim YosanTotalShichoson_C1_Yoku As Decimal = 0
                    Dim YosanTotal_HenD_Toki As Decimal = 0
                    Dim YosanTotal_HenD_Yoku As Decimal = 0
                    Dim YosanTokiKokuzei_A1_Toki As Decimal = 0
                    Dim YosanTokiKokuzei_A1_Yoku As Decimal = 0
                    Dim YosanTokiTodofuken_B1_Toki As Decimal = 0
                    Dim YosanTokiTodofuken_B1_Yoku As Decimal = 0
                    Dim YosanTokiShichoson_C1_Toki As Decimal = 0
                    Dim YosanTokiShichoson_C1_Yoku As Decimal = 0
                    Dim YosanTokiKojoGendoGaku20_Toki As Decimal = 0
                    Dim YosanTokiKojoGendoGaku20_Yoku As Decimal = 0

                    With reportData.HtsPrintResultClass.HtsC07x02x01ResultData
                        If .M_HtsC07x02x01.Count <> 0 Then

                            'A1
                            YosanTotalKokuzei_A1_Toki = .M_HtsC07x02x01(0).TotalKokuzeiYoyugakuTokiKasangaku
                            YosanTotalKokuzei_A1_Yoku = .M_HtsC07x02x01(0).TotalKokuzeiYoyugakuYokukiKurikoshigaku
                            'B1
                            YosanTotalTodofuken_B1_Toki = .M_HtsC07x02x01(0).TotalDofukenYoyugakuTokiKasangaku
                            YosanTotalTodofuken_B1_Yoku = .M_HtsC07x02x01(0).TotalDofukenYoyugakuYokukiKurikoshigaku
                            'C1
                            YosanTotalShichoson_C1_Toki = .M_HtsC07x02x01(0).TotalShichosonYoyugakuTokiKasangaku
                            YosanTotalShichoson_C1_Yoku = .M_HtsC07x02x01(0).TotalShichosonYoyugakuYokukiKurikoshigaku
                            'D
                            YosanTotal_HenD_Toki = .M_HtsC07x02x01(0).TotalYoyugakuTokiMinashigaku
                            YosanTotal_HenD_Yoku = .M_HtsC07x02x01(0).TotalYoyugakuYokukiKurikoshigaku

                            'TokiKokuzei_A1
                            YosanTokiKokuzei_A1_Toki = .M_HtsC07x02x01(0).TokiKokuzeiYoyugakuTokiKasangaku
                            YosanTokiKokuzei_A1_Yoku = .M_HtsC07x02x01(0).TokiKokuzeiYoyugakuYokukiKurikoshigaku
                            'TokiTodofuken_B1
                            YosanTokiTodofuken_B1_Toki = .M_HtsC07x02x01(0).TokiDofukenYoyugakuTokiKasangaku
                            YosanTokiTodofuken_B1_Yoku = .M_HtsC07x02x01(0).TokiDofukenYoyugakuYokukiKurikoshigaku
                            'TokiShichoson_C1
                            YosanTokiShichoson_C1_Toki = .M_HtsC07x02x01(0).TokiShichosonYoyugakuTokiKasangaku
                            YosanTokiShichoson_C1_Yoku = .M_HtsC07x02x01(0).TokiShichosonYoyugakuYokukiKurikoshigaku
                            'TokiKojoGendoGaku20
                            YosanTokiKojoGendoGaku20_Toki = .M_HtsC07x02x01(0).TokiKojoGendogakuOverTokiMinashigaku
                            YosanTokiKojoGendoGaku20_Yoku = .M_HtsC07x02x01(0).TokiKojoGendogakuOverYokukiKurikoshigaku
                        End If
                    End With

                    '----------
                    ' 第六号様式
                    If kihonJigyoYoshikiKbn = JigyoYoshikiKbn6go Then
                        ' The business year start FromJigyoNendo chooses the layout. On or after
                        ' the cut-over date the current class is used, and earlier years get the
                        ' "_OldEdit" class. The HtsC06x05Edit rules below use the day before the
                        ' same cut-over and must stay in step with this test.
                        If DateValue("2025/04/01") <= usercontext.Komonsaki.FromJigyoNendo Then
                            ' Exactly one C06 class is added first on this path, so it leads the
                            ' returned array and the PDF output order.
                            strArray.Add("HtsC06Edit")
                        Else
                            strArray.Add("HtsC06_OldEdit")
                        End If
                    Else
                        ' The comparison is inclusive, so a business year that begins on the
                        ' cut-over day itself gets the current class.
                        If DateValue("2025/04/01") <= usercontext.Komonsaki.FromJigyoNendo Then
                            strArray.Add("HtsC06Sono2Edit")
                        Else
                            strArray.Add("HtsC06Sono2_OldEdit")
                        End If
                    End If

                    ' Any nonzero M_HtsC06x02x05 TotalKojoMisaiGaku, negative included, adds this
                    ' form. The same amount also gates HtsC20x02x05Edit.
                    If SagakuClStampGaku <> 0 Then
                        ' This form is added right after the C06 form, so when present it is
                        ' second in the list.
                        strArray.Add("HtsC06x02x05Edit")
                    End If

                    ' 第六号様式別表四の三
                    If ShonendoZeigakuChouseiHojinToukibunKurikoshigaku > 0 _
                        OrElse JogenchohenShitateKugaku > 0 Then
                        ' Strictly positive only: zero or negative totals on either amount leave
                        ' HtsC06x04x03Edit out.
                        strArray.Add("HtsC06x04x03Edit")
                    End If

                    ' Years before the cut-over test NogyoKeieiJumbiKinSonkinsannyu and
                    ' NoyochiAsshukuGakuSonkinsannyu separately. Later years test
                    ' NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu and also
                    ' PatentJotoSpecialKojoSogaku. Apart from that, the two lists are the same.
                    If usercontext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                        ' Only one of the two year branches runs. A change to the amount list must
                        ' be made in both branches if it is meant to apply to every year.
                        If kihonJigyoYoshikiKbn = JigyoYoshikiKbn6go Then
                            ' For the "0" layout, HtsC06x05Edit is added only when at least one
                            ' listed amount read from the "0" row is nonzero. With no "0" row all
                            ' amounts are 0, and the form is left out.
                            If Ken05_KasanBumpaiChoseiForeign <> 0 _
                                OrElse Ken05_KasanForeignZeigaku <> 0 _
                                OrElse Ken05_KasanItenShisanJotoRiekiGaku <> 0 _
                                OrElse Ken07_GenzanJigyoShotokuForeignZeigaku <> 0 _
                                OrElse Ken07_GenzanTokuteiHojinHaitoGaku <> 0 _
                                OrElse Ken07_GenzanTokuteiShintakuBumpaiGaku <> 0 _
                                OrElse Ken07_GenzanItenShisanJotoSonshitsuGaku <> 0 _
                                OrElse Ken13_ForeignKizokuShotoku <> 0 _
                                OrElse HikazeiSubTotal <> 0 _
                                OrElse Kou17_ShinkokishoTankoSpecialKojo <> 0 _
                                OrElse Sko16_NogyoKeieiJumbiKinSonkinsannyu <> 0 _
                                OrElse YochiAsshukugakuSonkinsannyu <> 0 _
                                OrElse KukoSeibiJumbiKinSonkinsannyu <> 0 _
                                OrElse ChubuKukoSeibiJumbiKinSonkinsannyu <> 0 _
                                OrElse SaitoshiJumbiKinSonkinsannyu <> 0 _
                                OrElse TokubetsuJigyoEkikinsannyu <> 0 _
                                OrElse TokubetsuJigyoSonkinsannyu <> 0 _
                                OrElse ForeignKimatsuJugyosha <> 0 _
                                OrElse ForeignKimatsuSoJugyosha <> 0 _
                                OrElse SaikutsuSanteiShotokuGaku <> 0 _
                                OrElse SaikutsuSeisanhinShunyuGaku <> 0 _
                                OrElse SaikutsuKobutsuGaku <> 0 Then
                                ' The form is added at most once, however many of the amounts are
                                ' nonzero.
                                strArray.Add("HtsC06x05Edit")
                            End If
                        ElseIf 0 < jyutugamenArr.Length Then
                            ' jyutugamenArr holds the "1" rows at this point, so a single Sono2
                            ' row adds the form even when all its amounts are 0.
                            strArray.Add("HtsC06x05Edit")
                        End If
                    Else
                        If kihonJigyoYoshikiKbn = JigyoYoshikiKbn6go Then
                            If Ken05_KasanBumpaiChoseiForeign <> 0 _
                                OrElse Ken05_KasanForeignZeigaku <> 0 _
                                OrElse Ken05_KasanItenShisanJotoRiekiGaku <> 0 _
                                OrElse Ken07_GenzanJigyoShotokuForeignZeigaku <> 0 _
                                OrElse Ken07_GenzanTokuteiHojinHaitoGaku <> 0 _
                                OrElse Ken07_GenzanTokuteiShintakuBumpaiGaku <> 0 _
                                OrElse Ken07_GenzanItenShisanJotoSonshitsuGaku <> 0 _
                                OrElse Ken13_ForeignKizokuShotoku <> 0 _
                                OrElse HikazeiSubTotal <> 0 _
                                OrElse Kou17_ShinkokishoTankoSpecialKojo <> 0 _
                                OrElse NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu <> 0 _
                                OrElse KukoSeibiJumbiKinSonkinsannyu <> 0 _
                                OrElse ChubuKukoSeibiJumbiKinSonkinsannyu <> 0 _
                                OrElse SaitoshiJumbiKinSonkinsannyu <> 0 _
                                OrElse TokubetsuJigyoEkikinsannyu <> 0 _
                                OrElse TokubetsuJigyoSonkinsannyu <> 0 _
                                OrElse PatentJotoSpecialKojoSogaku <> 0 _
                                OrElse ForeignKimatsuJugyosha <> 0 _
                                OrElse ForeignKimatsuSoJugyosha <> 0 _
                                OrElse SaikutsuSanteiShotokuGaku <> 0 _
                                OrElse SaikutsuSeisanhinShunyuGaku <> 0 _
                                OrElse SaikutsuKobutsuGaku <> 0 Then
                                ' The position in the list is the same as in the pre-cut-over
                                ' branch: right after the HtsC06x04x03 check.
                                strArray.Add("HtsC06x05Edit")
                            End If
                        ElseIf 0 < jyutugamenArr.Length Then
                            ' Same rule as in the pre-cut-over branch: any "1" row is enough.
                            strArray.Add("HtsC06x05Edit")
                        End If
                    End If

                    ' With GaikeiKazeiKbn set, HtsC06x05x02Edit, HtsC06x05x03DenEdit,
                    ' HtsC06x05x04Edit and HtsC06x05x05Edit are added without looking at amounts.
                    ' The flag is False when there is no base-info row.
                    If kihonGaikeiKazeiKbn Then
                        strArray.Add("HtsC06x05x02Edit")
                    End If

                    If kihonGaikeiKazeiKbn Then
                        ' The three "Hyou5" amounts count only when their Kbn flag is also set; a
                        ' nonzero amount with the flag False is ignored. Every other amount counts
                        ' when nonzero. Both the "0" and the "1" row are checked, and either one
                        ' is enough.
                        If (Hyou5_28_09_KyuyoGakuFlg AndAlso Hyou5_28_09_KyuyoGaku <> 0) _
                            OrElse (Hyou5_28_09_JunShiharaiRishiGakuFlg AndAlso Hyou5_28_09_JunShiharaiRishiGaku <> 0) _
                            OrElse (Hyou5_28_09_JunShiharaiShinchakuGakuFlg AndAlso Hyou5_28_09_JunShiharaiShichakuGaku <> 0) _
                            OrElse Hyou5_28_09_TannendoSonekiGaku <> 0 _
                            OrElse Hyou5_28_09_KimatsuJugyosha <> 0 _
                            OrElse Hikazei_RingyoKyuyoGaku_09 <> 0 _
                            OrElse Hikazei_RingyoJunShiharaiRishiGaku_09 <> 0 _
                            OrElse Hikazei_RingyoJunShiharaiShinchakuGaku_09 <> 0 _
                            OrElse Hikazei_Kobutsu_KyuyoGaku_09 <> 0 _
                            OrElse Hikazei_Kobutsu_JunShiharaiRishiGaku_09 <> 0 _
                            OrElse Hikazei_Kobutsu_JunShiharaiShinchakuGaku_09 <> 0 _
                            OrElse Hikazei_Nogyo_KyuyoGaku_09 <> 0 _
                            OrElse Hikazei_Nogyo_JunShiharaiRishiGaku_09 <> 0 _
                            OrElse Hikazei_Nogyo_JunShiharaiShinchakuGaku_09 <> 0 _
                            OrElse Hikazei_Santei_KyuyoGaku_09 <> 0 _
                            OrElse Hikazei_Santei_JunShiharaiRishiGaku_09 <> 0 _
                            OrElse Hikazei_Santei_JunShiharaiShinchakuGaku_09 <> 0 _
                            OrElse SeisanShunyuGaku_09 <> 0 _
                            OrElse HojinKazeiStandardKobutsuGaku_09 <> 0 _
                            OrElse (Hon_Hyou5_28_09_KyuyoGakuFlg AndAlso Hon_Hyou5_28_09_KyuyoGaku <> 0) _
                            OrElse (Hon_Hyou5_28_09_JunShiharaiRishiGakuFlg AndAlso Hon_Hyou5_28_09_JunShiharaiRishiGaku <> 0) _
                            OrElse (Hon_Hyou5_28_09_JunShiharaiShinchakuGakuFlg AndAlso Hon_Hyou5_28_09_JunShiharaiShichakuGaku <> 0) _
                            OrElse Hon_Hyou5_28_09_TannendoSonekiGaku <> 0 _
                            OrElse Hon_Hyou5_28_09_KimatsuJugyosha <> 0 _
                            OrElse Hon_Hikazei_RingyoKyuyoGaku_09 <> 0 _
                            OrElse Hon_Hikazei_RingyoJunShiharaiRishiGaku_09 <> 0 _
                            OrElse Hon_Hikazei_RingyoJunShiharaiShinchakuGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Kobutsu_KyuyoGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Kobutsu_JunShiharaiRishiGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Kobutsu_JunShiharaiShinchakuGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Nogyo_KyuyoGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Nogyo_JunShiharaiRishiGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Nogyo_JunShiharaiShinchakuGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Santei_KyuyoGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Santei_JunShiharaiRishiGaku_09 <> 0 _
                            OrElse Hon_Hikazei_Santei_JunShiharaiShinchakuGaku_09 <> 0 _
                            OrElse Hon_SeisanShunyuGaku_09 <> 0 _
                            OrElse Hon_HojinKazeiStandardKobutsuGaku_09 <> 0 Then
                            ' The form is listed after HtsC06x05x02Edit and before
                            ' HtsC06x05x02x03Edit, following the order of the checks.
                            strArray.Add("HtsC06x05x02x02Edit")
                        End If
                    End If

                    ' Gated by GaikeiKazeiSeisanIgaiKbn, not GaikeiKazeiKbn. Any nonzero amount in
                    ' the single M_HtsC06x05x02x03 row adds the form.
                    If kihonGaikeiKazeiSeisanIgaiKbn Then
                        If ShotokuHaibunGaku05_28_17 <> 0 _
                            OrElse HojinSoshototuGaku <> 0 _
                            OrElse SonekiOutputED3 <> 0 _
                            OrElse TokureiHoGaku <> 0 _
                            OrElse TokureiChoboGaku <> 0 _
                            OrElse ForeignSashihikiGaku <> 0 Then
                            strArray.Add("HtsC06x05x02x03Edit")
                        End If
                    End If

                    ' The rate must be strictly above 50. For example, 50 leaves the form out and
                    ' 50.01 adds it.
                    If kihonGaikeiKazeiKbn AndAlso Daigo_06_05_02_04_TokuteiKabuChouboRito > 50 Then
                        ' The rate is read from row 0 with no JigyoYoshikiKbn filter. For example,
                        ' a rate of 75 with the flag False still leaves the form out.
                        strArray.Add("HtsC06x05x02x04Edit")
                    End If

                    If kihonGaikeiKazeiKbn Then
                        ' This form is listed on the flag alone, unlike HtsC06x05x03x02Edit below,
                        ' which also needs a nonzero amount.
                        strArray.Add("HtsC06x05x03DenEdit")
                    End If

                    If kihonGaikeiKazeiKbn Then
                        If HakenmototoShiharaiTotal <> 0 _
                            OrElse HakensakiKyuyoHosyuTotal <> 0 _
                            OrElse HakensakiHaraiTotalB <> 0 _
                            OrElse Hon_HakenmototoShiharaiTotal <> 0 _
                            OrElse Hon_HakensakiKyuyoHosyuTotal <> 0 _
                            OrElse Hon_HakensakiHaraiTotalB <> 0 Then
                            strArray.Add("HtsC06x05x03x02Edit")
                        End If
                    End If

                    If kihonGaikeiKazeiKbn Then
                        strArray.Add("HtsC06x05x04Edit")
                    End If

                    If kihonGaikeiKazeiKbn Then
                        strArray.Add("HtsC06x05x05Edit")
                    End If

                    ' AndAlso binds before OrElse. A positive Hon_FukakachiKojogaku therefore adds
                    ' HtsC06x05x06x03Edit even when GaikeiKazeiKbn is False, while the "0" row
                    ' amount needs the flag.
                    If (kihonGaikeiKazeiKbn AndAlso 0 < FukakachiKojogaku) _
                        OrElse 0 < Hon_FukakachiKojogaku Then
                        ' For example, flag False with FukakachiKojogaku 100 and
                        ' Hon_FukakachiKojogaku 0 gives no form. Flag False with
                        ' Hon_FukakachiKojogaku 100 gives the form.
                        strArray.Add("HtsC06x05x06x03Edit")
                    End If

                    ' Added for every Sono2 filer, with no amount test.
                    If kihonJigyoYoshikiKbn = JigyoYoshikiKbn6goSono2 Then
                        strArray.Add("HtsC06x06Edit")
                    End If

                    '----------
                    ' 第六号様式別表九
                    If ConsolidatedKessonK > 0 _
                        OrElse ConsolidatedKessongaku > 0 _
                        OrElse Hon_ConsolidatedKessonK > 0 _
                        OrElse Hon_ConsolidatedKessongaku > 0 Then
                        ' Only positive amounts count; negatives are ignored. Both the "0" and the
                        ' "1" rows are tested.
                        strArray.Add("HtsC06x09Edit")
                    End If

                    '-----------------------
                    ' 第六号様式別表十一
                    If KessoganiinsantouB > 0 _
                        OrElse KessoganiinsantouY > 0 _
                        OrElse Hon_KessoganiinsantouB > 0 _
                        OrElse Hon_KessoganiinsantouY > 0 Then
                        ' Same rule as the form above: any positive upper or lower amount, from
                        ' either row.
                        strArray.Add("HtsC06x11Edit")
                    End If

                    '----------
                    ' 第六号様式別表十四
                    If TransitionSaveFlag14 = True Then
                        ' HtsC06x14Edit is the last C06-family class. The C07 forms follow.
                        strArray.Add("HtsC06x14Edit")
                    End If

                    '----------
                    ' HtsC07x02Sono1
                    Dim kazeihaitousJIMuakaJodanA1 As Boolean = False
                    ' Sono1 and Sono2 are exclusive, chosen by chihoTodofukenBetsuGaikohojinKbn,
                    ' which is False without a chiho basic-info row. Sono1 tests only the upper
                    ' (Jodan) amounts. kazeihaitousJIMuakaJodanA1 is set before the row-count
                    ' test, so the dependent forms below can still be listed when this one is
                    ' dropped for overflow.
                    If Not chihoTodofukenBetsuGaikohojinKbn Then
                        If TokiKojoForeignZeiJodan <> 0 _
                            OrElse YokukiKeiTokuretsuZeigakuSonekingaku <> 0 _
                        Then
                            kazeihaitousJIMuakaJodanA1 = True
                            ' More than 30 detail rows is over the limit. That gives the "_NG"
                            ' class on screen and nothing when isDataMake is True.
                            If reportData.HtsPrintResultClass.HtsC07x02Sono1MeisaiResultData.M_HtsC07x02Sono1Meisai.Count > 30 Then
                                If Not isDataMake Then
                                    ' Exactly 30 rows is still within the limit, because the test
                                    ' is > 30, so HtsC07x02Sono1DenEdit is listed in both modes at
                                    ' 30.
                                    strArray.Add("HtsC07x02Sono1DenEdit_NG")
                                End If
                            Else
                                strArray.Add("HtsC07x02Sono1DenEdit")
                            End If
                        End If

                    End If
                    ' HtsC07x02Sono2
                    Dim kazeihaitousJIMuakaJodanA2 As Boolean = False
                    ' Sono2 also tests the lower (Gedan) amounts. kazeihaitousJIMuakaJodanA2 is
                    ' set even when the 15-row limit drops the form.
                    If chihoTodofukenBetsuGaikohojinKbn Then
                        If TokiKojoForeignZeiJodan <> 0 _
                            OrElse TokiKojoForeignZeiGedan <> 0 _
                            OrElse YokukiKeiTokuretsuZeigakuSonekingaku <> 0 _
                            OrElse YokukiKeikeiZeigakuSonekiNikinbiSonekisho <> 0 Then
                            kazeihaitousJIMuakaJodanA2 = True
                            ' More than 15 detail rows is over the limit for Sono2.
                            If reportData.HtsPrintResultClass.HtsC07x02Sono2MeisaiResultData.M_HtsC07x02Sono2Meisai.Count > 15 Then
                                If Not isDataMake Then
                                    ' Exactly 15 rows is within the limit. 16 rows gives the "_NG"
                                    ' class on screen and nothing in data making.
                                    strArray.Add("HtsC07x02Sono2DenEdit_NG")
                                End If
                            Else
                                strArray.Add("HtsC07x02Sono2DenEdit")
                            End If
                        End If

                    End If
                    ' 余裕額の有無
                    Dim betb712Jiyu As Boolean = False
                    ' betb712Jiyu turns True as soon as any of these sixteen amounts is positive.
                    ' For example, all zero except YosanTotal_HenD_Yoku = 1 gives True, and all
                    ' zero or negative gives False. It gates HtsC07x02x01Edit and
                    ' HtsC20x04x01Edit.
                    If YosanTotalKokuzei_A1_Toki <= 0 _
                        AndAlso YosanTotalKokuzei_A1_Yoku <= 0 _
                        AndAlso YosanTotalTodofuken_B1_Toki <= 0 _
                        AndAlso YosanTotalTodofuken_B1_Yoku <= 0 _
                        AndAlso YosanTotalShichoson_C1_Toki <= 0 _
                        AndAlso YosanTotalShichoson_C1_Yoku <= 0 _
                        AndAlso YosanTotal_HenD_Toki <= 0 _
                        AndAlso YosanTotal_HenD_Yoku <= 0 _
                       AndAlso YosanTokiKokuzei_A1_Toki <= 0 _
                       AndAlso YosanTokiKokuzei_A1_Yoku <= 0 _
                       AndAlso YosanTokiTodofuken_B1_Toki <= 0 _
                       AndAlso YosanTokiTodofuken_B1_Yoku <= 0 _
                       AndAlso YosanTokiShichoson_C1_Toki <= 0 _
                       AndAlso YosanTokiShichoson_C1_Yoku <= 0 _
                       AndAlso YosanTokiKojoGendoGaku20_Toki <= 0 _
                       AndAlso YosanTokiKojoGendoGaku20_Yoku <= 0 Then

                    Else
                        betb712Jiyu = True
                    End If
                    ' HtsC07x02x01
                    If kazeihaitousJIMuakaJodanA1 = True _
                        OrElse kazeihaitousJIMuakaJodanA2 = True Then
                        ' HtsC07x02x01Edit needs Sono1 or Sono2 to have qualified on amounts (not
                        ' on row count) and a positive amount among the sixteen above.
                        If betb712Jiyu = True Then
                            ' For example, Sono1 qualifies on TokiKojoForeignZeiJodan and its
                            ' detail overflows and is dropped. HtsC07x02x01Edit is still listed if
                            ' any of the sixteen amounts is positive.
                            strArray.Add("HtsC07x02x01Edit")
                        End If
                    End If

                    ' HtsC07x02x02
                    With reportData.HtsPrintResultClass.HtsC07x02x02MeisaiResultData
                        ' HtsC07x02x02 needs detail rows, SeireiDofukenTekiyoUmu and a qualifying
                        ' Sono1 or Sono2. Over 57 rows gives "_NG" on screen or nothing when
                        ' isDataMake is True.
                        If .M_HtsC07x02x02Meisai.Count <> 0 Then
                            If SeireiDofukenTekiyoUmu = True Then
                                If kazeihaitousJIMuakaJodanA1 = True OrElse kazeihaitousJIMuakaJodanA2 = True Then
                                    ' Exactly 57 rows is within the limit; 58 is over.
                                    If .M_HtsC07x02x02Meisai.Count > 57 Then
                                        If Not isDataMake Then
                                            strArray.Add("HtsC07x02x02DenEdit_NG")
                                        End If
                                    Else
                                        strArray.Add("HtsC07x02x02DenEdit")
                                    End If
                                End If
                            End If
                        End If
                    End With

                    ' ワープロ通知
                    If CheckWordProcesserOutput(reportData, "HtsWC07x03Edit") Then
                        ' This notice sits between the C07 and C10 forms in the final list. The
                        ' check reads word-processor rows that reached reportData through
                        ' SetCalcData.
                        strArray.Add("HtsWC07x03Edit")
                    End If

                    ' HtsC10
                    If chihoTodofukenBetsuKbn <> "0" Then
                        ' The outer test also passes when chihoTodofukenBetsuKbn is "", which
                        ' happens when there is no chiho basic-info row, so one of the two C10
                        ' classes is added then. HiSeizo needs Gyoshukbn True, a "1" or "3"
                        ' division code and a base of "0". Everything else, "" included, gets
                        ' Seizo.
                        If KihonHiHojinKbn = True _
                            AndAlso (chihoTodofukenBetsuKbn = "1" OrElse chihoTodofukenBetsuKbn = "3") _
                            AndAlso JigyoBunkatsuKijunKbn = "0" Then
                            ' For example, Gyoshukbn True, division code "3" and base "0" give
                            ' HiSeizo. The same with base "1" gives Seizo.
                            strArray.Add("HtsC10HiSeizoDenEdit")
                        Else
                            strArray.Add("HtsC10SeizoDenEdit")
                        End If
                    End If

                    '第二十号様式
                    Dim Hyouji20 As Boolean = False

                    ' Hyouji20 (any M_HtsC20Meisai row) gates HtsC20x04, HtsC20x04x01 and
                    ' HtsC20x04x02 below.
                    If 0 < reportData.HtsPrintResultClass.HtsC20MeisaiResultData.M_HtsC20Meisai.Count Then
                        ' The header form is listed as soon as one M_HtsC20Meisai row exists.
                        ' There is no amount test and no row limit.
                        strArray.Add("HtsC20DenEdit")
                        Hyouji20 = True
                    End If
                    ' Needs both a C20 detail row and the same nonzero TotalKojoMisaiGaku that
                    ' adds HtsC06x02x05Edit.
                    If 0 < reportData.HtsPrintResultClass.HtsC20MeisaiResultData.M_HtsC20Meisai.Count _
                        AndAlso SagakuClStampGaku <> 0 Then
                        strArray.Add("HtsC20x02x05Edit")
                    End If

                    ' HtsC20x04
                    Dim Hyouji2004 As Boolean = False
                    ' C20x04 tests only the lower (Gedan) amounts, the counterpart of Sono1's
                    ' upper ones. Hyouji2004 is set before the 30-row test, so its dependents can
                    ' still be listed when this form overflows.
                    If Hyouji20 = True Then
                        If TokiKojoForeignZeiGedan <> 0 OrElse YokukiKeikeiZeigakuSonekiNikinbiSonekisho <> 0 Then
                            Hyouji2004 = True
                            ' Exactly 30 rows is within the limit. 31 rows gives
                            ' HtsC20x04DenEdit_NG on screen and nothing in data making, and
                            ' Hyouji2004 stays True either way.
                            If reportData.HtsPrintResultClass.HtsC20x04MeisaiResultData.M_HtsC20x04Meisai.Count > 30 Then
                                If Not isDataMake Then
                                    strArray.Add("HtsC20x04DenEdit_NG")
                                End If
                            Else
                                strArray.Add("HtsC20x04DenEdit")
                            End If

                        End If
                    End If

                    ' Needs C20 rows, a qualifying C20x04 and at least one positive amount in the
                    ' sixteen checked for betb712Jiyu.
                    If Hyouji20 = True Then
                        If Hyouji2004 = True Then
                            If betb712Jiyu = True Then
                                strArray.Add("HtsC20x04x01Edit")
                            End If
                        End If
                    End If

                    ' HtsC20x04x02
                    With reportData.HtsPrintResultClass.HtsC20x04x02MeisaiResultData
                        ' Needs C20 rows, C20x04x02 detail rows, SeireiShichosonTekiyoUmu and a
                        ' qualifying C20x04. Over 57 rows gives "_NG" on screen or nothing when
                        ' isDataMake is True.
                        If Hyouji20 = True AndAlso .M_HtsC20x04x02Meisai.Count <> 0 Then

                            If SeireiShichosonTekiyoUmu Then
                                If Hyouji2004 = True Then
                                    ' This is the same 57-row limit as HtsC07x02x02DenEdit.
                                    If .M_HtsC20x04x02Meisai.Count > 57 Then
                                        If Not isDataMake Then
                                            strArray.Add("HtsC20x04x02DenEdit_NG")
                                        End If
                                    Else
                                        strArray.Add("HtsC20x04x02DenEdit")
                                    End If
                                End If
                            End If
                        End If
                    End With

                    ' ワープロ通知
                    If CheckWordProcesserOutput(reportData, "HtsWC20x05Edit") Then
                        ' The second word-processor notice follows the C20 forms and comes before
                        ' HtsC22x02DenEdit.
                        strArray.Add("HtsWC20x05Edit")
                    End If

                    ' HtsC22x02
                    If Not ShichosonBunkatukbn = "0" Then
                        ' ShichosonBunkatukbn is "" without a chiho basic-info row, which is not
                        ' "0", so HtsC22x02DenEdit is added in that case too.
                        strArray.Add("HtsC22x02DenEdit")
                    End If

                Else

                    ' 予定申告
                    Dim JigyoYoshikiKbn As String = String.Empty
                    ' The Yotei path needs only JigyoYoshikiKbn from base info and the two
                    ' M_HtsY06x04x03 amounts.
                    If Not reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count = 0 Then
                        JigyoYoshikiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn
                    End If

                    Dim JugyoshaSumTotal As Decimal = 0
                    Dim KintowariGaku As Decimal = 0
                    If Not reportData.HtsPrintResultClass.HtsY06x04x03ResultData.M_HtsY06x04x03.Count = 0 Then
                        ' Row 0 of M_HtsY06x04x03 is read, mirroring the HtsC06x04x03 pair on the
                        ' final path.
                        JugyoshaSumTotal = NullReplace.NDec(reportData.HtsPrintResultClass.HtsY06x04x03ResultData.M_HtsY06x04x03(0).JugyoshaSumTotal)
                        KintowariGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsY06x04x03ResultData.M_HtsY06x04x03(0).KintowariGaku)
                    End If

                    ' Only "0" picks the plain Yotei form. "1", and "" when there is no base-info
                    ' row, pick HtsYoteiDofukenSono2DenEdit.
                    If JigyoYoshikiKbn = "0" Then
                        ' "0" here is the same value as JigyoYoshikiKbn6go. Both branches add a
                        ' class, so the Yotei list is never empty and needs no "" placeholder.
                        strArray.Add("HtsYoteiDofukenEdit")
                    Else
                        strArray.Add("HtsYoteiDofukenSono2DenEdit")
                    End If

                    ' HtsY06x04x03
                    If JugyoshaSumTotal > 0 OrElse KintowariGaku > 0 Then

                        ' Strictly positive only, the same rule as HtsC06x04x03Edit on the final
                        ' path.
                        strArray.Add("HtsY06x04x03DenEdit")

                    End If

                    ' Any M_HtsC20x03Meisai row adds the form; there is no amount test and no row
                    ' limit.
                    If 0 < reportData.HtsPrintResultClass.HtsC20x03MeisaiResultData.M_HtsC20x03Meisai.Count Then

                        ' The Yotei path lists at most three classes, in this order: one
                        ' YoteiDofuken form, HtsY06x04x03DenEdit, HtsC20x03DenEdit.
                        strArray.Add("HtsC20x03DenEdit")

                    End If

                End If

            Else

                ' Without M_HtsJigyoshoInfo rows, only the two word-processor notices can qualify,
                ' and only when ShinkokuKbn is False.
                If shinkokuKbn = False Then
                    '----------
                    ' ワープロ通知
                    If CheckWordProcesserOutput(reportData, "HtsWC07x03Edit") Then
                        ' On the final path without office rows, only the notices can be listed,
                        ' in the same relative order as on the full path.
                        strArray.Add("HtsWC07x03Edit")
                    End If
                    If CheckWordProcesserOutput(reportData, "HtsWC20x05Edit") Then
                        strArray.Add("HtsWC20x05Edit")
                    End If
                End If
                ' The "" placeholder keeps the array non-empty. EltaxDataMake reads cls(0) to tell
                ' whether anything is to be output.
                If strArray.Count = 0 Then
                    ' Only this outer Else can produce an empty list, because the other paths
                    ' always add a C06 or YoteiDofuken class. For example, a Yotei run with no
                    ' office rows returns exactly one "".
                    strArray.Add("")
                End If

            End If

            ' Disposes the print results owned by the caller's reportData. Anything that still has
            ' to read them, such as CheckZeiritsuChange, must run before this method.
            reportData.HtsPrintResultClass.Dispose()

            ' Typed ToArray, so the result is a String() and not Object().
            Return CType(strArray.ToArray(GetType(String)), String())

        End Function

        ''' <summary>
        ''' HTS管轄全算出処理（計算ロジック強制起動）
        ''' </summary>
        ''' <param name="usercontext">ユーザーコンテキスト</param>
        ''' <param name="dataShinkokusho">申告書データセット</param>
        ''' <param name="shinkokuKbn">予定申告の場合True</param>
        ''' <returns>計算結果データセット</returns>
        ''' <remarks></remarks>
        Private Function HtsAllCalc(ByVal usercontext As UserContextData, _
                                    ByVal dataShinkokusho As HtsShinkokushoInputData, _
                                    ByVal shinkokuKbn As Boolean) As DataSet
            ' Turns the edit input into one DataSet and runs the calculation on it, whether or not
            ' the input was already calculated. Final and Yotei runs use different calculators.
            Dim calcResultData As DataSet

            ' 編集入力値セット
            calcResultData = HtsCommon.ToDataSetShinkokushoData(dataShinkokusho)

            ' ShinkokuKbn False runs the single all-forms CalcControl.
            If shinkokuKbn = False Then
                ' The final path hands the whole DataSet to one CalcControl and takes the DataSet
                ' it returns as the result.
                Dim htsAllCalcLogic As New HtsAllCalcLogicGW

                ' 計算管轄全処理ロジック呼び出し
                calcResultData = htsAllCalcLogic.CalcControl(usercontext, calcResultData)
            Else

                Dim y20x03 As HtsY20x03CalcLogicGW

                ' All five Yotei gateway objects are created up front, and each is used once in
                ' this call.
                Dim YoteiDofukenCalcLogicGW As New HtsYoteiDofukenCalcLogicGW
                Dim YoteiDofukenSono2CalcLogicGW As New HtsYoteiDofukenSono2CalcLogicGW

                y20x03 = New HtsY20x03CalcLogicGW


                Dim y06x04x03 As New HtsY06x04x03CalcLogicGW
                Dim limitCheck As New HtsLimitCheckLogicGW

                ' Each Yotei step takes the previous step's output, so the order Y06x04x03,
                ' YoteiDofuken, YoteiDofukenSono2, Y20x03 decides which results later steps see.
                ' The limit check runs last, over the combined result.
                calcResultData = y06x04x03.CalcControl(usercontext, calcResultData)

                ' YoteiDofuken and YoteiDofukenSono2 both run on every Yotei calculation, whatever
                ' the base JigyoYoshikiKbn. The choice between their forms happens later, in
                ' GetOutputClassName.
                calcResultData = YoteiDofukenCalcLogicGW.CalcControl(usercontext, calcResultData)
                calcResultData = YoteiDofukenSono2CalcLogicGW.CalcControl(usercontext, calcResultData)

                ' Y20x03 runs after both YoteiDofuken steps, so it sees their results in the
                ' DataSet it receives.
                calcResultData = y20x03.CalcControl(usercontext, calcResultData)

                ' HtsAllLimitCheck also returns a DataSet, and that returned object is what this
                ' method gives back.
                calcResultData = limitCheck.HtsAllLimitCheck(usercontext, calcResultData)
            End If

            Return calcResultData

        End Function

        ''' <summary>
        ''' 一般（地方税額）が本則と異なる場合に、警告メッセージに表示する帳票名を返す
        ''' </summary>
        ''' <param name="reportResultData">帳票データ</param>
        ''' <param name="ShinkokuKbn">予定申告の場合True</param>
        ''' <returns>本則と異なる帳票名を「、」区切りにした文字列</returns>
        Private Function CheckZeiritsuChange(ByVal reportResultData As HtsReportResultData, ByVal ShinkokuKbn As Boolean) As String
            ' Builds the warning text from the snapshots in EltaxDataMake compared with the
            ' calculated results. It returns "" when nothing differs. Two hits give, for example,
            ' "第六号様式、第二十号様式". The names are joined with "、" in the order they are checked.
            Dim beppyoNames As String = String.Empty

            ' 本則と異なる帳票名のリスト
            Dim beppyoNamesList = New List(Of String)

            ' ShinkokuKbn False compares up to three areas: C06 or C06Sono2, then C06x04x03, then
            ' C20. True compares Y06x04x03, then one YoteiDofuken table, then C20x03.
            If ShinkokuKbn = False Then
                ' Without a base-info row the Sono2 form is compared, as in output selection.
                ' "1" here is the same value as JigyoYoshikiKbn6goSono2.
                If reportResultData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count = 0 _
                    OrElse reportResultData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
                    ' The snapshot was taken in EltaxDataMake before the filing-office codes were
                    ' filled in. It is compared with the print result that SetCalcData built from
                    ' calcResult.
                    If HtsCommon.HasDifferenceHtsC06Sono2(Me.m_BackupDataC06Sono2, reportResultData.HtsPrintResultClass.HtsC06Sono2ResultData) Then
                        beppyoNamesList.Add("第六号様式")
                    End If
                Else
                    ' Both C06 branches add the same name, so the warning text does not
                    ' distinguish the two layouts.
                    If HtsCommon.HasDifferenceHtsC06(Me.m_BackupDataC06, reportResultData.HtsPrintResultClass.HtsC06ResultData) Then
                        beppyoNamesList.Add("第六号様式")
                    End If
                End If
                ' HtsC06x04x03 is compared only when HasTokubetsukuJigyosho is True; otherwise a
                ' difference there is not reported. The Yotei branch applies the same gate to
                ' Y06x04x03.
                If (HtsCommon.HasTokubetsukuJigyosho(reportResultData.HtsPrintResultClass.HtsJigyoshoInfoResultData)) _
                    AndAlso HtsCommon.HasDifferenceHtsC06x04x03(Me.m_BackupDataC06x04x03, reportResultData.HtsPrintResultClass.HtsC06x04x03ResultData) Then
                    beppyoNamesList.Add("第六号様式別表四の三")
                End If
                ' The C20 check compares the detail and office-detail snapshots together with
                ' their calculated tables. The Yotei branch does the same for C20x03.
                If HtsCommon.HasDifferenceHtsC20(Me.m_BackupDataC20, Me.m_BackupDataC20Meisai, _
                                                         reportResultData.HtsPrintResultClass.HtsC20MeisaiResultData, _
                                                         reportResultData.HtsPrintResultClass.HtsC20JigyoshoMeisaiResultData) Then
                    beppyoNamesList.Add("第二十号様式")
                End If
            Else
                If (HtsCommon.HasTokubetsukuJigyosho(reportResultData.HtsPrintResultClass.HtsJigyoshoInfoResultData)) _
                        AndAlso HtsCommon.HasDifferenceHtsY06x04x03(Me.m_BackupDataY06x04x03, reportResultData.HtsPrintResultClass.HtsY06x04x03ResultData) Then
                    ' On the Yotei side the 第六号様式別表四の三 entry comes first, while on the final side
                    ' it comes second.
                    beppyoNamesList.Add("第六号様式別表四の三")
                End If
                ' For Yotei runs, "1" compares the Sono2 snapshot and any other value compares the
                ' plain YoteiDofuken snapshot. Both add the same name.
                If reportResultData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
                    If HtsCommon.HasDifferenceHtsYoteiDofukenSono2(Me.m_BackupDataYoteiDofukenSono2, reportResultData.HtsPrintResultClass.HtsYoteiDofukenSono2ResultData) Then
                        beppyoNamesList.Add("第六号の三様式")
                    End If
                Else
                    If HtsCommon.HasDifferenceHtsYoteiDofuken(Me.m_BackupDataYoteiDofuken, reportResultData.HtsPrintResultClass.HtsYoteiDofukenResultData) Then
                        beppyoNamesList.Add("第六号の三様式")
                    End If
                End If
                If (HtsCommon.HasDifferenceHtsC20x03(Me.m_BackupDataC20x03, Me.m_BackupDataC20x03Meisai, _
                                                         reportResultData.HtsPrintResultClass.HtsC20x03ResultData, _
                                                         reportResultData.HtsPrintResultClass.HtsC20x03MeisaiResultData)) Then
                    beppyoNamesList.Add("第二十号の三様式")
                End If
            End If

            If 0 < beppyoNamesList.Count Then
                ' For example, hits for C06 and C20 give the two names joined by one "、". A single
                ' hit gives that name alone, with no separator.
                beppyoNames = String.Join("、", beppyoNamesList.ToArray())
            End If

            Return beppyoNames
        End Function

        ''' <summary>
        ''' ワープロ通知書の出力対象かどうか
        ''' </summary>
        ''' <param name="reportData">帳票データ</param>
        ''' <param name="reportClassName">帳票クラス名</param>
        ''' <returns>出力対象の場合True</returns>
        Private Function CheckWordProcesserOutput( _
                      ByVal reportData As HtsReportResultData, _
                      ByVal reportClassName As String) As Boolean

            ' True only when some row has exactly this ReportClassName (String.Equals is
            ' case-sensitive and ordinal) and OutputKbn "1". An empty M_HtsWordProcessorOutputInfo
            ' gives False.
            If ((From row In reportData.HtsPrintResultClass.HtsWordProcessorOutputInfoResultData.M_HtsWordProcessorOutputInfo _
                   Where reportClassName.Equals(row.ReportClassName) AndAlso "1".Equals(row.OutputKbn)).Any) Then
                ' Any stops at the first matching row, so duplicate rows for one class change
                ' nothing.
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' For each of the six form tables, rows missing either eLTAX code get both codes from the
        ''' filing-office guide. Rows that already hold both codes are not touched. Codes are
        ''' written only when the guide returns exactly two rows, taken from the second one
        ''' (Rows(1)). Any other count leaves the row unchanged, and a missing code stays null.
        ''' </summary>
        Private Sub GetEltaxTeishutsusaki( _
                                          ByVal shinkokushoInputData As HtsShinkokushoInputData)

            '第六号様式
            If shinkokushoInputData.HtsC06Data.M_HtsC06.Count > 0 Then
                ' Rows are changed in place inside shinkokushoInputData. EltaxDataMake then saves
                ' that object with SetData, and when it is the cached object, InputData shows the
                ' change too.
                With shinkokushoInputData.HtsC06Data
                    For i As Integer = 0 To .M_HtsC06.Count - 1

                        '地方公共団体コード、税務事務所コードが未設定の場合
                        If .M_HtsC06(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsC06(i).IsEltaxZeimuJimushoCodeNull Then
                            ' When only one of the two codes was missing, both are overwritten
                            ' with the guide result.
                            Dim r_daityo As New GuideResultData
                            r_daityo.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                                                     shinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
                                                                                     shinkokushoInputData.DssELtaxZeimuJimushoData, _
                                                                                     "102", _
                                                                                     .M_HtsC06(i).TodofukenCode)
                            ' Code and NarrowCode of the second guide row become the two eLTAX
                            ' codes.
                            If r_daityo.GuideView.Tables(0).Rows.Count = 2 Then
                                ' The guide row is read by the column names "Code" and
                                ' "NarrowCode". For example, a guide with one row or three rows
                                ' writes nothing, and the row keeps its missing code.
                                .M_HtsC06(i).NEltaxChihoKokyoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("Code")
                                .M_HtsC06(i).NEltaxZeimuJimushoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("NarrowCode")
                            End If
                        End If
                    Next
                End With
            End If

            '第二十号様式
            If shinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count > 0 Then
                With shinkokushoInputData.HtsC20MeisaiData
                    For i As Integer = 0 To .M_HtsC20Meisai.Count - 1

                        '地方公共団体コード、税務事務所コードが未設定の場合
                        If .M_HtsC20Meisai(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsC20Meisai(i).IsEltaxZeimuJimushoCodeNull Then
                            Dim r_daityo As New GuideResultData

                            r_daityo.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                                                     shinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
                                                                                     shinkokushoInputData.DssELtaxZeimuJimushoData, _
                                                                                     "504", _
                                                                                     Framework.Library.Strings.MidB(.M_HtsC20Meisai(i).ShikuchosonCode, 1, 5))

                            ' This is the same two-row rule as in the C06 loop.
                            If r_daityo.GuideView.Tables(0).Rows.Count = 2 Then
                                .M_HtsC20Meisai(i).NEltaxChihoKokyoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("Code")
                                .M_HtsC20Meisai(i).NEltaxZeimuJimushoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("NarrowCode")
                            End If
                        End If
                    Next
                End With
            End If

            '予定申告
            If shinkokushoInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Count > 0 Then
                With shinkokushoInputData.HtsYoteiDofukenData
                    ' YoteiDofuken rows are filled on every run, final or Yotei, because
                    ' EltaxDataMake calls this method regardless of ShinkokuKbn.
                    For i As Integer = 0 To .M_HtsYoteiDofuken.Count - 1

                        '地方公共団体コード、税務事務所コードが未設定の場合
                        If .M_HtsYoteiDofuken(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsYoteiDofuken(i).IsEltaxZeimuJimushoCodeNull Then
                            Dim r_daityo As New GuideResultData
                            r_daityo.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                 shinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
                                                 shinkokushoInputData.DssELtaxZeimuJimushoData, _
                                                 "102", _
                                                 .M_HtsYoteiDofuken(i).TodofukenCode)
                            If r_daityo.GuideView.Tables(0).Rows.Count = 2 Then
                                .M_HtsYoteiDofuken(i).NEltaxChihoKokyoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("Code")
                                .M_HtsYoteiDofuken(i).NEltaxZeimuJimushoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("NarrowCode")
                            End If
                        End If
                    Next
                End With
            End If

            '第二十号の三様式
            If shinkokushoInputData.HtsC20x03Data.M_HtsC20x03.Count > 0 Then
                With shinkokushoInputData.HtsC20x03Data
                    For i As Integer = 0 To .M_HtsC20x03.Count - 1

                        '地方公共団体コード、税務事務所コードが未設定の場合
                        If .M_HtsC20x03(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsC20x03(i).IsEltaxZeimuJimushoCodeNull Then
                            Dim r_daityo As New GuideResultData
                            ' C20x03 rows use the same "504" code and ShikuchosonCode slice as the
                            ' C20 detail rows.
                            r_daityo.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                                               shinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
                                                                                     shinkokushoInputData.DssELtaxZeimuJimushoData, _
                                                                                     "504", _
                                                                                     Framework.Library.Strings.MidB(.M_HtsC20x03(i).ShikuchosonCode, 1, 5))

                            If r_daityo.GuideView.Tables(0).Rows.Count = 2 Then
                                .M_HtsC20x03(i).NEltaxChihoKokyoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("Code")
                                .M_HtsC20x03(i).NEltaxZeimuJimushoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("NarrowCode")
                            End If
                        End If
                    Next
                End With
            End If

            '第六号様式その2
            If shinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count > 0 Then
                With shinkokushoInputData.HtsC06Sono2Data
                    For i As Integer = 0 To .M_HtsC06Sono2.Count - 1

                        '地方公共団体コード、税務事務所コードが未設定の場合
                        If .M_HtsC06Sono2(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsC06Sono2(i).IsEltaxZeimuJimushoCodeNull Then
                            Dim r_daityo As New GuideResultData
                            r_daityo.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                shinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
                                                shinkokushoInputData.DssELtaxZeimuJimushoData, _
                                                "102", _
                                                .M_HtsC06Sono2(i).TodofukenCode)

                            If r_daityo.GuideView.Tables(0).Rows.Count = 2 Then
                                .M_HtsC06Sono2(i).NEltaxChihoKokyoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("Code")
                                .M_HtsC06Sono2(i).NEltaxZeimuJimushoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("NarrowCode")
                            End If
                        End If
                    Next
                End With
            End If

            '予定申告その2
            If shinkokushoInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Count > 0 Then
                With shinkokushoInputData.HtsYoteiDofukenSono2Data
                    ' This is the last of the six loops. The tables are processed in a fixed
                    ' order, but each row's lookup does not depend on any other row.
                    For i As Integer = 0 To .M_HtsYoteiDofukenSono2.Count - 1
                        '地方公共団体コード、税務事務所コードが未設定の場合
                        If .M_HtsYoteiDofukenSono2(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsYoteiDofukenSono2(i).IsEltaxZeimuJimushoCodeNull Then
                            Dim r_daityo As New GuideResultData
                            r_daityo.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                 shinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
                                                 shinkokushoInputData.DssELtaxZeimuJimushoData, _
                                                 "102", _
                                                 .M_HtsYoteiDofukenSono2(i).TodofukenCode)

                            If r_daityo.GuideView.Tables(0).Rows.Count = 2 Then
                                .M_HtsYoteiDofukenSono2(i).NEltaxChihoKokyoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("Code")
                                .M_HtsYoteiDofukenSono2(i).NEltaxZeimuJimushoCode = r_daityo.GuideView.Tables(0).Rows(1).Item("NarrowCode")
                            End If
                        End If

                    Next
                End With
            End If

        End Sub

    End Class

End Namespace
