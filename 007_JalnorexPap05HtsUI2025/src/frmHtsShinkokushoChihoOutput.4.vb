Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Gsk.Data
Imports System.Data.SqlClient
Imports GrapeCity.Win.WorkBook

Partial Public Class frmHtsShinkokushoChihoOutput
    Inherits frmFwkPrintShijiBase

#Region "メソッド"


    ''' <summary>
    ''' 登録するグループコードを設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGroupList()

        'データの存在するシートのグループコードを引数として、ベースの出力処理を呼び出します
        Dim groupcds As ArrayList = New ArrayList()

        ' The whole sheet selection runs only when at least one office (Jigyosho) row exists.
        ' Without one, no return sheets and no print-option settings are chosen here. Every
        ' value below defaults to zero, False or an empty string when its source row is
        ' missing, so a missing row simply leaves its sheet out. The exceptions are the split
        ' codes and TeishutsuKbn, which are tested against specific codes.
        If reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Count <> 0 Then

            ' strWhere is shared by every DataTable.Select in this method. Each block sets it on
            ' the line just before its own Select, so a block that is moved or copied must take
            ' that assignment with it. Otherwise it would filter with whatever code the previous
            ' block left behind.
            Dim strWhere As String = ""

            'HTS基本情報
            Dim strCorpKediriKbn As String = ""
            ' IsGyoshukbn stays False when there is no basic-info row. It is consulted only in the
            ' C10 choice near the end, where False always leads to the Seizo sheet whenever the
            ' prefectural split code is not "0".
            Dim IsGyoshukbn As Boolean = False
            Dim IsFutsuHojinIppanShadanKbn As Boolean = False
            ' strTeishutsuKbn starts as String.Empty, not "0" or "1". With no basic-info row, C06
            ' therefore takes the Sono2 path, C06x06 is never added, and no HtsIryoHojinShotoku
            ' sheet is added, because each of those tests compares against "0" or "1" exactly.
            Dim strTeishutsuKbn As String = String.Empty
            ' IsDenki matters only when TeishutsuKbn is "1". There it decides whether the
            ' HtsIryoHojinShotoku test at the end looks at the kbn '1' row alone or at either
            ' business-format row.
            Dim IsDenki As Boolean = False
            ' IsGaikeiKazeiKbn gates eight C06x05 attachments: C06x05x02, C06x05x02x02,
            ' C06x05x02x04, C06x05x03, C06x05x03x02, C06x05x04, C06x05x05 and C06x05x06x03. When
            ' it is False, none of them can be added, whatever their amounts are.
            Dim IsGaikeiKazeiKbn As Boolean = False
            ' This second flag gates only C06x05x02x03, independently of IsGaikeiKazeiKbn.
            Dim IsGaikeiKazeiSeisanIgaiKbn As Boolean = False

            ' Only the first basic-info row is read. Any further rows in M_HtsBasicInfo have no
            ' effect on which sheets are chosen.
            If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count <> 0 Then

                ' NullReplace.NStr turns the HojinKbn value into a String before it is stored.
                strCorpKediriKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HojinKbn)

                '業種区分
                IsGyoshukbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).Gyoshukbn

                ' Gyoshukbn above and the Denki and Gaikei flags below are assigned straight from
                ' their typed properties. This flag alone among them passes through
                ' NullReplace.NBool first.
                IsFutsuHojinIppanShadanKbn = NullReplace.NBool(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn)

                ' TeishutsuKbn takes the JigyoYoshikiKbn code. "0" and "1" here match the '0'
                ' and '1' row filters used on the C06x05 family below.
                strTeishutsuKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn

                ' IsDenki is read directly from DenkiKyokyuGyoKbn without NullReplace. It keeps
                ' its False default when the basic-info row is missing.
                IsDenki = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn

                '外形標準課税対象(True=対象)
                IsGaikeiKazeiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).GaikeiKazeiKbn

                '外形標準課税対象事業税以外(True=適用)
                IsGaikeiKazeiSeisanIgaiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).GaikeiKazeiSeisanIgaiKbn

            End If

            '適用事業分割基準
            Dim strTekiyoJigyoBunkatsuKijunKbn As String = ""

            ' This repeats the row-count test above for the same table, so the split basis is
            ' filled exactly when the other basic-info fields are. An empty value from a missing
            ' row never equals "0", which rules out the HiSeizo sheet.
            If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count <> 0 Then
                strTekiyoJigyoBunkatsuKijunKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn)
            End If

            ' A Decimal declared without an initializer starts at zero in Visual Basic. So
            ' decShihonkin is zero when no client-info row exists.
            Dim decShihonkin As Decimal
            ' The share capital comes from the client (Komonsaki) information rather than the HTS
            ' basic info. Only its first row is read, and the value is passed through
            ' NullReplace.NDec.
            If reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo.Count <> 0 Then
                decShihonkin = NullReplace.NDec(reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).Shihonkin)
            End If

            ' strTodofukenBunkatuKbn starts empty, and an empty code is not "0". So the C10 block
            ' still runs when there is no local basic-info row. Because HiSeizo requires "1" or
            ' "3", that case prints HtsChihoC10Seizo.
            Dim strTodofukenBunkatuKbn As String = ""
            Dim IsChihoForeignZeiChohyoKbn As Boolean = False
            ' The foreign-tax form flag defaults to False, so without a basic-info row only
            ' the Sono1 form can be chosen.
            If reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo.Count <> 0 Then
                ' NStr converts the prefectural split code to a String. The C10 choice compares it
                ' only with "0", "1" and "3". Any other code except "0" falls through to the Seizo
                ' sheet.
                strTodofukenBunkatuKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn)
                IsChihoForeignZeiChohyoKbn = reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).ChihoForeignZeiChohyoKbn
            End If

            Dim strShichosonBunkatuKbn As String = ""
            ' The municipal split code is read from the same first HtsChihoBasicInfo row as the
            ' prefectural one. It is compared only with "0", in the C22x02 test further down.
            If reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo.Count <> 0 Then
                strShichosonBunkatuKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn)
            End If

            ' strSeisanHojinKbn has no initializer, so it holds Nothing rather than an empty
            ' string when no basic-info row exists. It is assigned directly, without
            ' NullReplace.NStr.
            Dim strSeisanHojinKbn As String
            If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count <> 0 Then
                strSeisanHojinKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).SeisanHojinKbn
            End If

            Dim decKaisanShihonkin As Decimal
            ' KaisanShihonkin is taken from the first M_HtsB010Common row and assigned straight
            ' from the typed property. Without a row it keeps the Decimal default of zero.
            If reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common.Count <> 0 Then
                decKaisanShihonkin = reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common(0).KaisanShihonkin
            End If

            ' A missing C06x02x05 row leaves this at zero, which keeps both C06x02x05 and
            ' C20x02x05 out of the list.
            Dim decTotalKojoMisaiGaku As Decimal = 0
            ' Only the first C06x02x05 row is read. This table is not filtered by business format,
            ' unlike the C06x05 family below.
            If reportData.HtsPrintResultClass.HtsC06x02x05ResultData.M_HtsC06x02x05.Count <> 0 Then
                decTotalKojoMisaiGaku = reportData.HtsPrintResultClass.HtsC06x02x05ResultData.M_HtsC06x02x05(0).TotalKojoMisaiGaku
            End If

            ' Both values start at zero. Without a C06x04x03 row neither can be greater than zero,
            ' so HtsChihoC06x04x03 is left out.
            Dim decJugyoshaSumTotal As Decimal = 0
            Dim decKintowariGaku As Decimal = 0
            ' JugyoshaSumTotal and KintowariGaku come from the same C06x04x03 row. Either
            ' being positive adds that sheet.
            If reportData.HtsPrintResultClass.HtsC06x04x03ResultData.M_HtsC06x04x03.Count <> 0 Then
                ' Example: JugyoshaSumTotal 0 with KintowariGaku 5 adds HtsChihoC06x04x03.
                ' JugyoshaSumTotal -3 with KintowariGaku 0 does not, because the later test
                ' compares each value with > 0.
                decJugyoshaSumTotal = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x04x03ResultData.M_HtsC06x04x03(0).JugyoshaSumTotal)
                decKintowariGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x04x03ResultData.M_HtsC06x04x03(0).KintowariGaku)
            End If

            'C06x05(JigyoYoshikiKbn = 0)
            Dim decKasanBumpaiChoseiForeignGaku0 As Decimal = 0
            ' Each amount starts at zero, so a missing kbn '0' row reads as all zeros. That is why
            ' the TeishutsuKbn "0" tests below leave C06x05 out when the row is absent.
            Dim decKasanForeignZeigaku0 As Decimal = 0
            Dim decKasanItenShisanJotoRiekiGaku0 As Decimal = 0
            Dim decGenzanJigyoShotokuForeignZeigaku0 As Decimal = 0
            Dim decGenzanTokuteiHojinHaitoGaku0 As Decimal = 0
            Dim decGenzanTokuteiShintakuBumpaiGaku0 As Decimal = 0
            Dim decGenzanItenShisanJotoSonshitsuGaku0 As Decimal = 0
            Dim decForeignKizokuShotoku0 As Decimal = 0
            Dim decHikazeiSubTotal0 As Decimal = 0
            Dim decShinKoshoTankoSpecialKojo0 As Decimal = 0
            Dim decNogyoKeieiJumbiKinSonkinsannyu0 As Decimal = 0
            Dim decNoyochiAsshukuGakuSonkinsannyu0 As Decimal = 0
            Dim decKukoSeibiJumbiKinSonkinsannyu0 As Decimal = 0
            Dim decChubuKukoSeibiJumbiKinSonkinsannyu0 As Decimal = 0
            Dim decSaitoshiJumbiKinSonkinsannyu0 As Decimal = 0
            Dim decTokubetsuJigyoEkikinsannyu0 As Decimal = 0
            Dim decTokubetsuJigyoSonkinsannyu0 As Decimal = 0
            Dim decForeignKimatsuJugyosha0 As Decimal = 0
            Dim decForeignKimatsuSoJugyosha0 As Decimal = 0
            Dim decSaikutsuSanteiShotokuGaku0 As Decimal = 0
            Dim decSaikutsuSeisanhinShunyuGaku0 As Decimal = 0
            Dim decSaikutsuKobutsuGaku0 As Decimal = 0
            ' These two amounts have no kbn '1' counterpart. The kbn '0' set therefore holds
            ' twenty-four amounts, while the kbn '1' set below holds twenty-two.
            Dim decNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu As Decimal = 0
            Dim decPatentJotoSpecialKojoSogaku As Decimal = 0
            ' String.Format with no placeholders returns the literal unchanged. The value is
            ' quoted, so the DataTable filter compares JigyoYoshikiKbn with the text '0'.
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            ' Each C06x05 family table can carry one row per JigyoYoshikiKbn. Only the first
            ' row matching each code is read, and extra rows with the same code are ignored.
            Dim drC06x05 As DataRow() = reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05.Select(strWhere)
            ' DataTable.Select returns an empty array, not Nothing, when no row matches. Testing
            ' Length is therefore enough before reading element 0.
            If drC06x05.Length > 0 Then
                ' Columns are read by name through the untyped DataRow indexer. A name that does
                ' not exist in M_HtsC06x05 raises ArgumentException when this line runs, not at
                ' compile time, so these names must match the table's schema exactly.
                decKasanBumpaiChoseiForeignGaku0 = NullReplace.NDec(drC06x05(0)("KasanBumpaiChoseiForeignGaku"))
                decKasanForeignZeigaku0 = NullReplace.NDec(drC06x05(0)("KasanForeignZeigaku"))
                decKasanItenShisanJotoRiekiGaku0 = NullReplace.NDec(drC06x05(0)("KasanItenShisanJotoRiekiGaku"))
                decGenzanJigyoShotokuForeignZeigaku0 = NullReplace.NDec(drC06x05(0)("GenzanJigyoShotokuForeignZeigaku"))
                decGenzanTokuteiHojinHaitoGaku0 = NullReplace.NDec(drC06x05(0)("GenzanTokuteiHojinHaitoGaku"))
                decGenzanTokuteiShintakuBumpaiGaku0 = NullReplace.NDec(drC06x05(0)("GenzanTokuteiShintakuBumpaiGaku"))
                decGenzanItenShisanJotoSonshitsuGaku0 = NullReplace.NDec(drC06x05(0)("GenzanItenShisanJotoSonshitsuGaku"))
                decForeignKizokuShotoku0 = NullReplace.NDec(drC06x05(0)("ForeignKizokuShotoku"))
                decHikazeiSubTotal0 = NullReplace.NDec(drC06x05(0)("HikazeiSubTotal"))
                decShinKoshoTankoSpecialKojo0 = NullReplace.NDec(drC06x05(0)("ShinKoshoTankoSpecialKojo"))
                decNogyoKeieiJumbiKinSonkinsannyu0 = NullReplace.NDec(drC06x05(0)("NogyoKeieiJumbiKinSonkinsannyu"))
                decNoyochiAsshukuGakuSonkinsannyu0 = NullReplace.NDec(drC06x05(0)("NoyochiAsshukuGakuSonkinsannyu"))
                decKukoSeibiJumbiKinSonkinsannyu0 = NullReplace.NDec(drC06x05(0)("KukoSeibiJumbiKinSonkinsannyu"))
                decChubuKukoSeibiJumbiKinSonkinsannyu0 = NullReplace.NDec(drC06x05(0)("ChubuKukoSeibiJumbiKinSonkinsannyu"))
                decSaitoshiJumbiKinSonkinsannyu0 = NullReplace.NDec(drC06x05(0)("SaitoshiJumbiKinSonkinsannyu"))
                decTokubetsuJigyoEkikinsannyu0 = NullReplace.NDec(drC06x05(0)("TokubetsuJigyoEkikinsannyu"))
                decTokubetsuJigyoSonkinsannyu0 = NullReplace.NDec(drC06x05(0)("TokubetsuJigyoSonkinsannyu"))
                decForeignKimatsuJugyosha0 = NullReplace.NDec(drC06x05(0)("ForeignKimatsuJugyosha"))
                decForeignKimatsuSoJugyosha0 = NullReplace.NDec(drC06x05(0)("ForeignKimatsuSoJugyosha"))
                decSaikutsuSanteiShotokuGaku0 = NullReplace.NDec(drC06x05(0)("SaikutsuSanteiShotokuGaku"))
                decSaikutsuSeisanhinShunyuGaku0 = NullReplace.NDec(drC06x05(0)("SaikutsuSeisanhinShunyuGaku"))
                decSaikutsuKobutsuGaku0 = NullReplace.NDec(drC06x05(0)("SaikutsuKobutsuGaku"))
                decNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu = NullReplace.NDec(drC06x05(0)("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu"))
                decPatentJotoSpecialKojoSogaku = NullReplace.NDec(drC06x05(0)("PatentJotoSpecialKojoSogaku"))
            End If

            'C06x05(JigyoYoshikiKbn = 1)
            Dim decKasanBumpaiChoseiForeignGaku1 As Decimal = 0
            ' The kbn '1' amounts reuse the kbn '0' names with a 1 suffix. This lets each be read
            ' without overwriting the kbn '0' value held above.
            Dim decKasanForeignZeigaku1 As Decimal = 0
            Dim decKasanItenShisanJotoRiekiGaku1 As Decimal = 0
            Dim decGenzanJigyoShotokuForeignZeigaku1 As Decimal = 0
            Dim decGenzanTokuteiHojinHaitoGaku1 As Decimal = 0
            Dim decGenzanTokuteiShintakuBumpaiGaku1 As Decimal = 0
            Dim decGenzanItenShisanJotoSonshitsuGaku1 As Decimal = 0
            Dim decForeignKizokuShotoku1 As Decimal = 0
            Dim decHikazeiSubTotal1 As Decimal = 0
            Dim decShinKoshoTankoSpecialKojo1 As Decimal = 0
            Dim decNogyoKeieiJumbiKinSonkinsannyu1 As Decimal = 0
            Dim decNoyochiAsshukuGakuSonkinsannyu1 As Decimal = 0
            Dim decKukoSeibiJumbiKinSonkinsannyu1 As Decimal = 0
            Dim decChubuKukoSeibiJumbiKinSonkinsannyu1 As Decimal = 0
            Dim decSaitoshiJumbiKinSonkinsannyu1 As Decimal = 0
            Dim decTokubetsuJigyoEkikinsannyu1 As Decimal = 0
            Dim decTokubetsuJigyoSonkinsannyu1 As Decimal = 0
            Dim decForeignKimatsuJugyosha1 As Decimal = 0
            Dim decForeignKimatsuSoJugyosha1 As Decimal = 0
            Dim decSaikutsuSanteiShotokuGaku1 As Decimal = 0
            Dim decSaikutsuSeisanhinShunyuGaku1 As Decimal = 0
            Dim decSaikutsuKobutsuGaku1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            ' This replaces the kbn '0' selection held in drC06x05. The Length tests in the
            ' C06x05 selection further down depend on this being the last assignment.
            drC06x05 = reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05.Select(strWhere)
            ' Example: TeishutsuKbn "1" with one kbn '1' row whose amounts are all zero still adds
            ' HtsChihoC06x05, because the ElseIf branches further down test only drC06x05.Length.
            ' With no kbn '1' row, that TeishutsuKbn leaves the sheet out.
            If drC06x05.Length > 0 Then
                decKasanBumpaiChoseiForeignGaku1 = NullReplace.NDec(drC06x05(0)("KasanBumpaiChoseiForeignGaku"))
                decKasanForeignZeigaku1 = NullReplace.NDec(drC06x05(0)("KasanForeignZeigaku"))
                decKasanItenShisanJotoRiekiGaku1 = NullReplace.NDec(drC06x05(0)("KasanItenShisanJotoRiekiGaku"))
                decGenzanJigyoShotokuForeignZeigaku1 = NullReplace.NDec(drC06x05(0)("GenzanJigyoShotokuForeignZeigaku"))
                decGenzanTokuteiHojinHaitoGaku1 = NullReplace.NDec(drC06x05(0)("GenzanTokuteiHojinHaitoGaku"))
                decGenzanTokuteiShintakuBumpaiGaku1 = NullReplace.NDec(drC06x05(0)("GenzanTokuteiShintakuBumpaiGaku"))
                decGenzanItenShisanJotoSonshitsuGaku1 = NullReplace.NDec(drC06x05(0)("GenzanItenShisanJotoSonshitsuGaku"))
                decForeignKizokuShotoku1 = NullReplace.NDec(drC06x05(0)("ForeignKizokuShotoku"))
                decHikazeiSubTotal1 = NullReplace.NDec(drC06x05(0)("HikazeiSubTotal"))
                decShinKoshoTankoSpecialKojo1 = NullReplace.NDec(drC06x05(0)("ShinKoshoTankoSpecialKojo"))
                decNogyoKeieiJumbiKinSonkinsannyu1 = NullReplace.NDec(drC06x05(0)("NogyoKeieiJumbiKinSonkinsannyu"))
                decNoyochiAsshukuGakuSonkinsannyu1 = NullReplace.NDec(drC06x05(0)("NoyochiAsshukuGakuSonkinsannyu"))
                decKukoSeibiJumbiKinSonkinsannyu1 = NullReplace.NDec(drC06x05(0)("KukoSeibiJumbiKinSonkinsannyu"))
                decChubuKukoSeibiJumbiKinSonkinsannyu1 = NullReplace.NDec(drC06x05(0)("ChubuKukoSeibiJumbiKinSonkinsannyu"))
                decSaitoshiJumbiKinSonkinsannyu1 = NullReplace.NDec(drC06x05(0)("SaitoshiJumbiKinSonkinsannyu"))
                decTokubetsuJigyoEkikinsannyu1 = NullReplace.NDec(drC06x05(0)("TokubetsuJigyoEkikinsannyu"))
                decTokubetsuJigyoSonkinsannyu1 = NullReplace.NDec(drC06x05(0)("TokubetsuJigyoSonkinsannyu"))
                decForeignKimatsuJugyosha1 = NullReplace.NDec(drC06x05(0)("ForeignKimatsuJugyosha"))
                decForeignKimatsuSoJugyosha1 = NullReplace.NDec(drC06x05(0)("ForeignKimatsuSoJugyosha"))
                decSaikutsuSanteiShotokuGaku1 = NullReplace.NDec(drC06x05(0)("SaikutsuSanteiShotokuGaku"))
                decSaikutsuSeisanhinShunyuGaku1 = NullReplace.NDec(drC06x05(0)("SaikutsuSeisanhinShunyuGaku"))
                decSaikutsuKobutsuGaku1 = NullReplace.NDec(drC06x05(0)("SaikutsuKobutsuGaku"))
            End If

            'C06x05x02
            Dim decShuekiHaibunGaku0 As Decimal = 0
            ' C06x05x02 amounts are read per business format in the same way. Only the first
            ' matching row for each code is used, and a missing row leaves all five amounts at
            ' zero.
            Dim decKazeiStandardFukakachiGaku0 As Decimal = 0
            Dim decKojoTotal0 As Decimal = 0
            Dim decShihonGenshoTotal0 As Decimal = 0
            Dim decShihonZokaTotal0 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            ' A fresh array is selected here, separate from drC06x05. The later reuse of drC06x05
            ' therefore does not affect this table.
            Dim drC06x05x02 As DataRow() = reportData.HtsPrintResultClass.HtsC06x05x02ResultData.M_HtsC06x05x02.Select(strWhere)
            ' Count() on the array is the LINQ extension. It gives the same result as the Length
            ' test used for drC06x05.
            If drC06x05x02.Count() <> 0 Then
                decShuekiHaibunGaku0 = NullReplace.NDec(drC06x05x02(0)("ShuekiHaibunGaku"))
                decKazeiStandardFukakachiGaku0 = NullReplace.NDec(drC06x05x02(0)("KazeiStandardFukakachiGaku"))
                decKojoTotal0 = NullReplace.NDec(drC06x05x02(0)("KojoTotal"))
                decShihonGenshoTotal0 = NullReplace.NDec(drC06x05x02(0)("ShihonGenshoTotal"))
                decShihonZokaTotal0 = NullReplace.NDec(drC06x05x02(0)("ShihonZokaTotal"))
            End If

            Dim decShuekiHaibunGaku1 As Decimal = 0
            Dim decKazeiStandardFukakachiGaku1 As Decimal = 0
            Dim decKojoTotal1 As Decimal = 0
            Dim decShihonGenshoTotal1 As Decimal = 0
            Dim decShihonZokaTotal1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            ' The kbn '1' selection reuses drC06x05x02 and replaces the kbn '0' rows read just
            ' above. Those values have already been copied into their own 0-suffixed variables.
            drC06x05x02 = reportData.HtsPrintResultClass.HtsC06x05x02ResultData.M_HtsC06x05x02.Select(strWhere)
            If drC06x05x02.Count() <> 0 Then
                decShuekiHaibunGaku1 = NullReplace.NDec(drC06x05x02(0)("ShuekiHaibunGaku"))
                decKazeiStandardFukakachiGaku1 = NullReplace.NDec(drC06x05x02(0)("KazeiStandardFukakachiGaku"))
                decKojoTotal1 = NullReplace.NDec(drC06x05x02(0)("KojoTotal"))
                decShihonGenshoTotal1 = NullReplace.NDec(drC06x05x02(0)("ShihonGenshoTotal"))
                decShihonZokaTotal1 = NullReplace.NDec(drC06x05x02(0)("ShihonZokaTotal"))
            End If

            'C06x05x02x02
            Dim decForeignHoshuKyuyoGaku0 As Decimal = 0
            ' Each foreign flag is paired with its amount in the C06x05x02x02 test further down.
            ' The flag and the amount are read together from the same row.
            Dim IsForeignHoshuKyuyoGakuKbn0 As Boolean = False
            Dim decForeignJunShiharaiRishiGaku0 As Decimal = 0
            Dim IsForeignJunShiharaiRishiGakuKbn0 As Boolean = False
            Dim decForeignJunShiharaiChinshakuGaku0 As Decimal = 0
            Dim IsForeignJunShiharaiChinshakuGakuKbn0 As Boolean = False
            Dim decForeignTannendoSonekiGaku0 As Decimal = 0
            Dim decGaikeiForeignKimatsuJugyosha0 As Decimal = 0
            Dim decHikazeiRingyoHoshuKyuyoGaku0 As Decimal = 0
            Dim decHikazeiRingyoJunShiharaiRishiGaku0 As Decimal = 0
            Dim decHikazeiRingyoJunShiharaiChinshakuGaku0 As Decimal = 0
            Dim decHikazeiKobutsuHoshuKyuyoGaku0 As Decimal = 0
            Dim decHikazeiKobutsuJunShiharaiRishiGaku0 As Decimal = 0
            Dim decHikazeiKobutsuJunShiharaiChinshakuGaku0 As Decimal = 0
            Dim decHikazeiNogyoHoshuKyuyoGaku0 As Decimal = 0
            Dim decHikazeiNogyoJunShiharaiRishiGaku0 As Decimal = 0
            Dim decHikazeiNogyoJunShiharaiChinshakuGaku0 As Decimal = 0
            Dim decSanteiHoshuKyuyoGaku0 As Decimal = 0
            Dim decSanteiJunShiharaiRishiGaku0 As Decimal = 0
            Dim decSanteiJunShiharaiChinshakuGaku0 As Decimal = 0
            Dim decSeisanShunyuGaku0 As Decimal = 0
            Dim decKazeiStandardKobutsuGaku0 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            ' Both kbn rows of this table are tested together in the C06x05x02x02 decision. This
            ' differs from C06x05, where only the kbn '0' amounts are checked.
            Dim drC06x05x02x02 As DataRow() = reportData.HtsPrintResultClass.HtsC06x05x02x02ResultData.M_HtsC06x05x02x02.Select(strWhere)
            If drC06x05x02x02.Count() <> 0 Then
                decForeignHoshuKyuyoGaku0 = NullReplace.NDec(drC06x05x02x02(0)("ForeignHoshuKyuyoGaku"))
                ' Example: ForeignHoshuKyuyoGaku 1,000 with this flag False contributes nothing to
                ' the C06x05x02x02 test. The same amount with the flag True adds the sheet,
                ' provided IsGaikeiKazeiKbn is set.
                IsForeignHoshuKyuyoGakuKbn0 = NullReplace.NBool(drC06x05x02x02(0)("ForeignHoshuKyuyoGakuKbn"))
                decForeignJunShiharaiRishiGaku0 = NullReplace.NDec(drC06x05x02x02(0)("ForeignJunShiharaiRishiGaku"))
                IsForeignJunShiharaiRishiGakuKbn0 = NullReplace.NBool(drC06x05x02x02(0)("ForeignJunShiharaiRishiGakuKbn"))
                decForeignJunShiharaiChinshakuGaku0 = NullReplace.NDec(drC06x05x02x02(0)("ForeignJunShiharaiChinshakuGaku"))
                IsForeignJunShiharaiChinshakuGakuKbn0 = NullReplace.NBool(drC06x05x02x02(0)("ForeignJunShiharaiChinshakuGakuKbn"))
                decForeignTannendoSonekiGaku0 = NullReplace.NDec(drC06x05x02x02(0)("ForeignTannendoSonekiGaku"))
                ' The C06x05x02x02 column shares its name with a C06x05 column. It is kept in
                ' a separate Gaikei variable so the two sheets' tests stay independent.
                decGaikeiForeignKimatsuJugyosha0 = NullReplace.NDec(drC06x05x02x02(0)("ForeignKimatsuJugyosha"))
                decHikazeiRingyoHoshuKyuyoGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiRingyoHoshuKyuyoGaku"))
                decHikazeiRingyoJunShiharaiRishiGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiRingyoJunShiharaiRishiGaku"))
                decHikazeiRingyoJunShiharaiChinshakuGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiRingyoJunShiharaiChinshakuGaku"))
                decHikazeiKobutsuHoshuKyuyoGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiKobutsuHoshuKyuyoGaku"))
                decHikazeiKobutsuJunShiharaiRishiGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiKobutsuJunShiharaiRishiGaku"))
                decHikazeiKobutsuJunShiharaiChinshakuGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiKobutsuJunShiharaiChinshakuGaku"))
                decHikazeiNogyoHoshuKyuyoGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiNogyoHoshuKyuyoGaku"))
                decHikazeiNogyoJunShiharaiRishiGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiNogyoJunShiharaiRishiGaku"))
                decHikazeiNogyoJunShiharaiChinshakuGaku0 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiNogyoJunShiharaiChinshakuGaku"))
                decSanteiHoshuKyuyoGaku0 = NullReplace.NDec(drC06x05x02x02(0)("SanteiHoshuKyuyoGaku"))
                decSanteiJunShiharaiRishiGaku0 = NullReplace.NDec(drC06x05x02x02(0)("SanteiJunShiharaiRishiGaku"))
                decSanteiJunShiharaiChinshakuGaku0 = NullReplace.NDec(drC06x05x02x02(0)("SanteiJunShiharaiChinshakuGaku"))
                decSeisanShunyuGaku0 = NullReplace.NDec(drC06x05x02x02(0)("SeisanShunyuGaku"))
                decKazeiStandardKobutsuGaku0 = NullReplace.NDec(drC06x05x02x02(0)("KazeiStandardKobutsuGaku"))
            End If

            ' The kbn '1' set repeats the kbn '0' set field for field. This includes the three
            ' flags and the Gaikei copy of ForeignKimatsuJugyosha.
            Dim decForeignHoshuKyuyoGaku1 As Decimal = 0
            Dim IsForeignHoshuKyuyoGakuKbn1 As Boolean = False
            Dim decForeignJunShiharaiRishiGaku1 As Decimal = 0
            Dim IsForeignJunShiharaiRishiGakuKbn1 As Boolean = False
            Dim decForeignJunShiharaiChinshakuGaku1 As Decimal = 0
            Dim IsForeignJunShiharaiChinshakuGakuKbn1 As Boolean = False
            Dim decForeignTannendoSonekiGaku1 As Decimal = 0
            Dim decGaikeiForeignKimatsuJugyosha1 As Decimal = 0
            Dim decHikazeiRingyoHoshuKyuyoGaku1 As Decimal = 0
            Dim decHikazeiRingyoJunShiharaiRishiGaku1 As Decimal = 0
            Dim decHikazeiRingyoJunShiharaiChinshakuGaku1 As Decimal = 0
            Dim decHikazeiKobutsuHoshuKyuyoGaku1 As Decimal = 0
            Dim decHikazeiKobutsuJunShiharaiRishiGaku1 As Decimal = 0
            Dim decHikazeiKobutsuJunShiharaiChinshakuGaku1 As Decimal = 0
            Dim decHikazeiNogyoHoshuKyuyoGaku1 As Decimal = 0
            Dim decHikazeiNogyoJunShiharaiRishiGaku1 As Decimal = 0
            Dim decHikazeiNogyoJunShiharaiChinshakuGaku1 As Decimal = 0
            Dim decSanteiHoshuKyuyoGaku1 As Decimal = 0
            Dim decSanteiJunShiharaiRishiGaku1 As Decimal = 0
            Dim decSanteiJunShiharaiChinshakuGaku1 As Decimal = 0
            Dim decSeisanShunyuGaku1 As Decimal = 0
            Dim decKazeiStandardKobutsuGaku1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            ' The kbn '1' rows replace the kbn '0' selection in drC06x05x02x02. The values needed
            ' later already sit in the 0-suffixed variables.
            drC06x05x02x02 = reportData.HtsPrintResultClass.HtsC06x05x02x02ResultData.M_HtsC06x05x02x02.Select(strWhere)
            If drC06x05x02x02.Count() <> 0 Then
                decForeignHoshuKyuyoGaku1 = NullReplace.NDec(drC06x05x02x02(0)("ForeignHoshuKyuyoGaku"))
                IsForeignHoshuKyuyoGakuKbn1 = NullReplace.NBool(drC06x05x02x02(0)("ForeignHoshuKyuyoGakuKbn"))
                decForeignJunShiharaiRishiGaku1 = NullReplace.NDec(drC06x05x02x02(0)("ForeignJunShiharaiRishiGaku"))
                IsForeignJunShiharaiRishiGakuKbn1 = NullReplace.NBool(drC06x05x02x02(0)("ForeignJunShiharaiRishiGakuKbn"))
                decForeignJunShiharaiChinshakuGaku1 = NullReplace.NDec(drC06x05x02x02(0)("ForeignJunShiharaiChinshakuGaku"))
                IsForeignJunShiharaiChinshakuGakuKbn1 = NullReplace.NBool(drC06x05x02x02(0)("ForeignJunShiharaiChinshakuGakuKbn"))
                decForeignTannendoSonekiGaku1 = NullReplace.NDec(drC06x05x02x02(0)("ForeignTannendoSonekiGaku"))
                ' As in the kbn '0' block, this column goes into the Gaikei-prefixed variable.
                ' That keeps it apart from decForeignKimatsuJugyosha1, which is read from C06x05.
                decGaikeiForeignKimatsuJugyosha1 = NullReplace.NDec(drC06x05x02x02(0)("ForeignKimatsuJugyosha"))
                decHikazeiRingyoHoshuKyuyoGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiRingyoHoshuKyuyoGaku"))
                decHikazeiRingyoJunShiharaiRishiGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiRingyoJunShiharaiRishiGaku"))
                decHikazeiRingyoJunShiharaiChinshakuGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiRingyoJunShiharaiChinshakuGaku"))
                decHikazeiKobutsuHoshuKyuyoGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiKobutsuHoshuKyuyoGaku"))
                decHikazeiKobutsuJunShiharaiRishiGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiKobutsuJunShiharaiRishiGaku"))
                decHikazeiKobutsuJunShiharaiChinshakuGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiKobutsuJunShiharaiChinshakuGaku"))
                decHikazeiNogyoHoshuKyuyoGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiNogyoHoshuKyuyoGaku"))
                decHikazeiNogyoJunShiharaiRishiGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiNogyoJunShiharaiRishiGaku"))
                decHikazeiNogyoJunShiharaiChinshakuGaku1 = NullReplace.NDec(drC06x05x02x02(0)("HikazeiNogyoJunShiharaiChinshakuGaku"))
                decSanteiHoshuKyuyoGaku1 = NullReplace.NDec(drC06x05x02x02(0)("SanteiHoshuKyuyoGaku"))
                decSanteiJunShiharaiRishiGaku1 = NullReplace.NDec(drC06x05x02x02(0)("SanteiJunShiharaiRishiGaku"))
                decSanteiJunShiharaiChinshakuGaku1 = NullReplace.NDec(drC06x05x02x02(0)("SanteiJunShiharaiChinshakuGaku"))
                decSeisanShunyuGaku1 = NullReplace.NDec(drC06x05x02x02(0)("SeisanShunyuGaku"))
                decKazeiStandardKobutsuGaku1 = NullReplace.NDec(drC06x05x02x02(0)("KazeiStandardKobutsuGaku"))
            End If

            'C06x05x02x03
            Dim decShunyuOtherShihonkin As Decimal = 0
            Dim decTokuteiKogaishaKabushikiKojoGaku As Decimal = 0
            Dim decHikazeiKojoGaku As Decimal = 0
            Dim decTokureiHoGaku As Decimal = 0
            Dim decTokureiChoboGaku As Decimal = 0
            Dim decForeignSashihikiGaku As Decimal = 0
            ' This table is not filtered by JigyoYoshikiKbn. The first row is read whichever
            ' business format it belongs to, and its six amounts feed the C06x05x02x03 test.
            If reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03.Count <> 0 Then
                ' These amounts are read through typed properties and then passed through
                ' NullReplace.NDec. The filtered tables above use name-based DataRow lookups
                ' instead.
                decShunyuOtherShihonkin = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).ShunyuOtherShihonkin)
                decTokuteiKogaishaKabushikiKojoGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).TokuteiKogaishaKabushikiKojoGaku)
                decHikazeiKojoGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).HikazeiKojoGaku)
                decTokureiHoGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).TokureiHoGaku)
                decTokureiChoboGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).TokureiChoboGaku)
                decForeignSashihikiGaku = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x03ResultData.M_HtsC06x05x02x03(0).ForeignSashihikiGaku)
            End If

            'C06x05x02x04
            Dim decTokuteiKabuChoboRate As Decimal = 0
            ' Like C06x05x02x03, this table is read from its first row without a business-format
            ' filter.
            If reportData.HtsPrintResultClass.HtsC06x05x02x04ResultData.M_HtsC06x05x02x04.Count <> 0 Then
                ' Example: a rate of 50.01 adds HtsChihoC06x05x02x04 when IsGaikeiKazeiKbn is set.
                ' A rate of 50, or any rate with IsGaikeiKazeiKbn False, does not.
                decTokuteiKabuChoboRate = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x04ResultData.M_HtsC06x05x02x04(0).TokuteiKabuChoboRate)
            End If

            'C06x05x03
            Dim decKyuyoSubShokei0 As Decimal = 0
            ' C06x05x03 follows the same first-match rule per business format as the tables above.
            ' A missing row leaves all seven amounts at zero.
            Dim decKyuyoKagenzanGaku0 As Decimal = 0
            Dim decKakekinTotal0 As Decimal = 0
            Dim decHaraiTotal0 As Decimal = 0
            Dim decRodoHakenmotoShiharaiTotal0 As Decimal = 0
            Dim decRodoshaShiharaiTotal0 As Decimal = 0
            Dim decRodoHakensakiShiharaiTotal0 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            Dim drC06x05x03 As DataRow() = reportData.HtsPrintResultClass.HtsC06x05x03ResultData.M_HtsC06x05x03.Select(strWhere)
            If drC06x05x03.Count() <> 0 Then
                decKyuyoSubShokei0 = NullReplace.NDec(drC06x05x03(0)("KyuyoSubShokei"))
                decKyuyoKagenzanGaku0 = NullReplace.NDec(drC06x05x03(0)("KyuyoKagenzanGaku"))
                decKakekinTotal0 = NullReplace.NDec(drC06x05x03(0)("KakekinTotal"))
                decHaraiTotal0 = NullReplace.NDec(drC06x05x03(0)("HaraiTotal"))
                decRodoHakenmotoShiharaiTotal0 = NullReplace.NDec(drC06x05x03(0)("RodoHakenmotoShiharaiTotal"))
                decRodoshaShiharaiTotal0 = NullReplace.NDec(drC06x05x03(0)("RodoshaShiharaiTotal"))
                decRodoHakensakiShiharaiTotal0 = NullReplace.NDec(drC06x05x03(0)("RodoHakensakiShiharaiTotal"))
            End If

            Dim decKyuyoSubShokei1 As Decimal = 0
            Dim decKyuyoKagenzanGaku1 As Decimal = 0
            Dim decKakekinTotal1 As Decimal = 0
            Dim decHaraiTotal1 As Decimal = 0
            Dim decRodoHakenmotoShiharaiTotal1 As Decimal = 0
            Dim decRodoshaShiharaiTotal1 As Decimal = 0
            Dim decRodoHakensakiShiharaiTotal1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            drC06x05x03 = reportData.HtsPrintResultClass.HtsC06x05x03ResultData.M_HtsC06x05x03.Select(strWhere)
            If drC06x05x03.Count() <> 0 Then
                decKyuyoSubShokei1 = NullReplace.NDec(drC06x05x03(0)("KyuyoSubShokei"))
                decKyuyoKagenzanGaku1 = NullReplace.NDec(drC06x05x03(0)("KyuyoKagenzanGaku"))
                decKakekinTotal1 = NullReplace.NDec(drC06x05x03(0)("KakekinTotal"))
                decHaraiTotal1 = NullReplace.NDec(drC06x05x03(0)("HaraiTotal"))
                decRodoHakenmotoShiharaiTotal1 = NullReplace.NDec(drC06x05x03(0)("RodoHakenmotoShiharaiTotal"))
                decRodoshaShiharaiTotal1 = NullReplace.NDec(drC06x05x03(0)("RodoshaShiharaiTotal"))
                decRodoHakensakiShiharaiTotal1 = NullReplace.NDec(drC06x05x03(0)("RodoHakensakiShiharaiTotal"))
            End If

            'C06x05x03x02
            Dim decHakenmotoShiharaiTotal0 As Decimal = 0
            ' The six worker-dispatch totals, three per business format, are the only inputs
            ' besides IsGaikeiKazeiKbn to the C06x05x03x02 test. Example: all kbn '0' totals zero
            ' and HakensakiShiharaiTotal1 of 200 adds the sheet.
            Dim decHakensakiRodoHoshuKyuyoTotal0 As Decimal = 0
            Dim decHakensakiShiharaiTotal0 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            Dim drC06x05x03x02 As DataRow() = reportData.HtsPrintResultClass.HtsC06x05x03x02ResultData.M_HtsC06x05x03x02.Select(strWhere)
            If drC06x05x03x02.Count() <> 0 Then
                decHakenmotoShiharaiTotal0 = NullReplace.NDec(drC06x05x03x02(0)("HakenmotoShiharaiTotal"))
                decHakensakiRodoHoshuKyuyoTotal0 = NullReplace.NDec(drC06x05x03x02(0)("HakensakiRodoHoshuKyuyoTotal"))
                decHakensakiShiharaiTotal0 = NullReplace.NDec(drC06x05x03x02(0)("HakensakiShiharaiTotal"))
            End If

            Dim decHakenmotoShiharaiTotal1 As Decimal = 0
            Dim decHakensakiRodoHoshuKyuyoTotal1 As Decimal = 0
            Dim decHakensakiShiharaiTotal1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            drC06x05x03x02 = reportData.HtsPrintResultClass.HtsC06x05x03x02ResultData.M_HtsC06x05x03x02.Select(strWhere)
            If drC06x05x03x02.Count() <> 0 Then
                decHakenmotoShiharaiTotal1 = NullReplace.NDec(drC06x05x03x02(0)("HakenmotoShiharaiTotal"))
                decHakensakiRodoHoshuKyuyoTotal1 = NullReplace.NDec(drC06x05x03x02(0)("HakensakiRodoHoshuKyuyoTotal"))
                decHakensakiShiharaiTotal1 = NullReplace.NDec(drC06x05x03x02(0)("HakensakiShiharaiTotal"))
            End If

            'C06x05x04
            Dim decShiharaiRishiTotal0 As Decimal = 0
            ' C06x05x04 here and C06x05x05 below use the same per-format pattern, with two totals
            ' each. A missing row leaves both totals at zero.
            Dim decUketoriRishiTotal0 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            Dim drC06x05x04 As DataRow() = reportData.HtsPrintResultClass.HtsC06x05x04ResultData.M_HtsC06x05x04.Select(strWhere)
            If drC06x05x04.Count() <> 0 Then
                decShiharaiRishiTotal0 = NullReplace.NDec(drC06x05x04(0)("ShiharaiRishiTotal"))
                decUketoriRishiTotal0 = NullReplace.NDec(drC06x05x04(0)("UketoriRishiTotal"))
            End If

            Dim decShiharaiRishiTotal1 As Decimal = 0
            Dim decUketoriRishiTotal1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            drC06x05x04 = reportData.HtsPrintResultClass.HtsC06x05x04ResultData.M_HtsC06x05x04.Select(strWhere)
            If drC06x05x04.Count() <> 0 Then
                decShiharaiRishiTotal1 = NullReplace.NDec(drC06x05x04(0)("ShiharaiRishiTotal"))
                decUketoriRishiTotal1 = NullReplace.NDec(drC06x05x04(0)("UketoriRishiTotal"))
            End If

            'C06x05x05
            Dim decShiharaiChinshakuTotal0 As Decimal = 0
            Dim decUketoriChinshakuTotal0 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            Dim drC06x05x05 As DataRow() = reportData.HtsPrintResultClass.HtsC06x05x05ResultData.M_HtsC06x05x05.Select(strWhere)
            If drC06x05x05.Count() <> 0 Then
                decShiharaiChinshakuTotal0 = NullReplace.NDec(drC06x05x05(0)("ShiharaiChinshakuTotal"))
                decUketoriChinshakuTotal0 = NullReplace.NDec(drC06x05x05(0)("UketoriChinshakuTotal"))
            End If

            Dim decShiharaiChinshakuTotal1 As Decimal = 0
            Dim decUketoriChinshakuTotal1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            drC06x05x05 = reportData.HtsPrintResultClass.HtsC06x05x05ResultData.M_HtsC06x05x05.Select(strWhere)
            If drC06x05x05.Count() <> 0 Then
                decShiharaiChinshakuTotal1 = NullReplace.NDec(drC06x05x05(0)("ShiharaiChinshakuTotal"))
                decUketoriChinshakuTotal1 = NullReplace.NDec(drC06x05x05(0)("UketoriChinshakuTotal"))
            End If

            'C06x06
            Dim decShunyuSubTotal As Decimal = 0
            ' C06x06 is read from its first row without a business-format filter. Its value is
            ' assigned straight from the typed property.
            If reportData.HtsPrintResultClass.HtsC06x06ResultData.M_HtsC06x06.Count <> 0 Then
                decShunyuSubTotal = reportData.HtsPrintResultClass.HtsC06x06ResultData.M_HtsC06x06(0).ShunyuSubTotal
            End If

            'C06x05x06x03
            Dim decFukakachiKojogaku0 As Decimal = 0
            ' The value-added deduction is read once per business format. The sheet test compares
            ' each value against zero separately.
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            Dim drC06x05x06x03 As DataRow() = reportData.HtsPrintResultClass.HtsC06x05x06x03ResultData.M_HtsC06x05x06x03.Select(strWhere)
            If drC06x05x06x03.Count() <> 0 Then
                ' Example: kbn '0' at -100 and kbn '1' at 0 leave C06x05x06x03 out. Kbn '0' at 0
                ' and kbn '1' at 1 add it, given IsGaikeiKazeiKbn.
                decFukakachiKojogaku0 = NullReplace.NDec(drC06x05x06x03(0)("FukakachiKojogaku"))
            End If

            Dim decFukakachiKojogaku1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            drC06x05x06x03 = reportData.HtsPrintResultClass.HtsC06x05x06x03ResultData.M_HtsC06x05x06x03.Select(strWhere)
            If drC06x05x06x03.Count() <> 0 Then
                decFukakachiKojogaku1 = NullReplace.NDec(drC06x05x06x03(0)("FukakachiKojogaku"))
            End If

            'C06x09
            Dim decToukibunKojoMisaiKessonTotal0 As Decimal = 0
            ' C06x09 holds a total and an amount for each business format. The test further down
            ' treats all four values as equal alternatives.
            Dim decToukibunKojoMisaiKessonGaku0 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            Dim drC06x09 As DataRow() = reportData.HtsPrintResultClass.HtsC06x09ResultData.M_HtsC06x09.Select(strWhere)
            ' Length is tested here as in the C06x05 block. Both kbn selections fall back to zero
            ' when no row matches.
            If drC06x09.Length > 0 Then
                decToukibunKojoMisaiKessonTotal0 = NullReplace.NDec(drC06x09(0)("ToukibunKojoMisaiKessonTotal"))
                decToukibunKojoMisaiKessonGaku0 = NullReplace.NDec(drC06x09(0)("ToukibunKojoMisaiKessonGaku"))
            End If

            Dim decToukibunKojoMisaiKessonTotal1 As Decimal = 0
            Dim decToukibunKojoMisaiKessonGaku1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            drC06x09 = reportData.HtsPrintResultClass.HtsC06x09ResultData.M_HtsC06x09.Select(strWhere)
            If drC06x09.Length > 0 Then
                decToukibunKojoMisaiKessonTotal1 = NullReplace.NDec(drC06x09(0)("ToukibunKojoMisaiKessonTotal"))
                decToukibunKojoMisaiKessonGaku1 = NullReplace.NDec(drC06x09(0)("ToukibunKojoMisaiKessonGaku"))
            End If

            'C06x11
            Dim decTokiKojoGakuJodan0 As Decimal = 0
            ' The upper (Jodan) and lower (Gedan) lines are held separately for each business
            ' format, so the C06x11 test gets four values.
            Dim decTokiKojoGakuGedan0 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '0'")
            Dim drC06x11 As DataRow() = reportData.HtsPrintResultClass.HtsC06x11ResultData.M_HtsC06x11.Select(strWhere)
            If drC06x11.Length > 0 Then
                decTokiKojoGakuJodan0 = NullReplace.NDec(drC06x11(0)("TokiKojoGakuJodan"))
                decTokiKojoGakuGedan0 = NullReplace.NDec(drC06x11(0)("TokiKojoGakuGedan"))
            End If

            Dim decTokiKojoGakuJodan1 As Decimal = 0
            Dim decTokiKojoGakuGedan1 As Decimal = 0
            strWhere = String.Format("JigyoYoshikiKbn = '1'")
            drC06x11 = reportData.HtsPrintResultClass.HtsC06x11ResultData.M_HtsC06x11.Select(strWhere)
            If drC06x11.Length > 0 Then
                decTokiKojoGakuJodan1 = NullReplace.NDec(drC06x11(0)("TokiKojoGakuJodan"))
                decTokiKojoGakuGedan1 = NullReplace.NDec(drC06x11(0)("TokiKojoGakuGedan"))
            End If

            'C07x02
            Dim IsSeireiDofukenTekiyoUmu As Boolean = False
            ' The two designation flags gate different detail sheets. The prefectural flag feeds
            ' HtsC07x02x02, and the municipal flag feeds HtsC20x04x02.
            Dim IsSeireiShichosonTekiyoUmu As Boolean = False
            Dim decTokiKojoForeignZeiJodan As Decimal = 0
            Dim decTokiKojoForeignZeiGedan As Decimal = 0
            Dim decYokukiKurikoshigakuYokukiKeiJodan As Decimal = 0
            Dim decYokukiKurikoshigakuYokukiKeiGedan As Decimal = 0
            ' Only the first C07x02 row is read, and all six values are assigned straight from
            ' typed properties. Without a row they keep their False and zero defaults.
            With reportData.HtsPrintResultClass.HtsC07x02ResultData
                If .M_HtsC07x02.Count <> 0 Then
                    IsSeireiDofukenTekiyoUmu = .M_HtsC07x02(0).SeireiDofukenTekiyoUmu
                    IsSeireiShichosonTekiyoUmu = .M_HtsC07x02(0).SeireiShichosonTekiyoUmu
                    ' Example trace: both Jodan amounts are zero, TokiKojoForeignZeiGedan is 300,
                    ' and IsChihoForeignZeiChohyoKbn is False. Sono1 is skipped because its Jodan
                    ' terms are zero, and Sono2 is skipped because the flag is False. HtsC20x04 is
                    ' still added when C20 detail rows exist, because it looks only at the Gedan
                    ' amounts.
                    decTokiKojoForeignZeiJodan = .M_HtsC07x02(0).TokiKojoForeignZeiJodan
                    decTokiKojoForeignZeiGedan = .M_HtsC07x02(0).TokiKojoForeignZeiGedan
                    decYokukiKurikoshigakuYokukiKeiJodan = .M_HtsC07x02(0).YokukiKurikoshigakuYokukiKeiJodan
                    decYokukiKurikoshigakuYokukiKeiGedan = .M_HtsC07x02(0).YokukiKurikoshigakuYokukiKeiGedan
                End If
            End With

            'C07x02x01
            Dim decTotalKokuzeiYoyugakuTokiKasangaku As Decimal = 0
            ' The sixteen C07x02x01 amounts are combined only through IsYoyugaku. None of them
            ' decides a sheet on its own.
            Dim decTotalKokuzeiYoyugakuYokukiKurikoshigaku As Decimal = 0
            Dim decTotalDofukenYoyugakuTokiKasangaku As Decimal = 0
            Dim decTotalDofukenYoyugakuYokukiKurikoshigaku As Decimal = 0
            Dim decTotalShichosonYoyugakuTokiKasangaku As Decimal = 0
            Dim decTotalShichosonYoyugakuYokukiKurikoshigaku As Decimal = 0
            Dim decTotalYoyugakuTokiMinashigaku As Decimal = 0
            Dim decTotalYoyugakuYokukiKurikoshigaku As Decimal = 0
            Dim decTokiKokuzeiYoyugakuTokiKasangaku As Decimal = 0
            Dim decTokiKokuzeiYoyugakuYokukiKurikoshigaku As Decimal = 0
            Dim decTokiDofukenYoyugakuTokiKasangaku As Decimal = 0
            Dim decTokiDofukenYoyugakuYokukiKurikoshigaku As Decimal = 0
            Dim decTokiShichosonYoyugakuTokiKasangaku As Decimal = 0
            Dim decTokiShichosonYoyugakuYokukiKurikoshigaku As Decimal = 0
            Dim decTokiKojoGendogakuOverTokiMinashigaku As Decimal = 0
            Dim decTokiKojoGendogakuOverYokukiKurikoshigaku As Decimal = 0
            ' Only the first C07x02x01 row is read. Without a row every amount stays zero and
            ' IsYoyugaku stays False, which keeps both carry-over detail sheets out.
            With reportData.HtsPrintResultClass.HtsC07x02x01ResultData
                If .M_HtsC07x02x01.Count <> 0 Then
                    decTotalKokuzeiYoyugakuTokiKasangaku = .M_HtsC07x02x01(0).TotalKokuzeiYoyugakuTokiKasangaku
                    decTotalKokuzeiYoyugakuYokukiKurikoshigaku = .M_HtsC07x02x01(0).TotalKokuzeiYoyugakuYokukiKurikoshigaku
                    decTotalDofukenYoyugakuTokiKasangaku = .M_HtsC07x02x01(0).TotalDofukenYoyugakuTokiKasangaku
                    decTotalDofukenYoyugakuYokukiKurikoshigaku = .M_HtsC07x02x01(0).TotalDofukenYoyugakuYokukiKurikoshigaku
                    decTotalShichosonYoyugakuTokiKasangaku = .M_HtsC07x02x01(0).TotalShichosonYoyugakuTokiKasangaku
                    decTotalShichosonYoyugakuYokukiKurikoshigaku = .M_HtsC07x02x01(0).TotalShichosonYoyugakuYokukiKurikoshigaku
                    decTotalYoyugakuTokiMinashigaku = .M_HtsC07x02x01(0).TotalYoyugakuTokiMinashigaku
                    decTotalYoyugakuYokukiKurikoshigaku = .M_HtsC07x02x01(0).TotalYoyugakuYokukiKurikoshigaku
                    decTokiKokuzeiYoyugakuTokiKasangaku = .M_HtsC07x02x01(0).TokiKokuzeiYoyugakuTokiKasangaku
                    decTokiKokuzeiYoyugakuYokukiKurikoshigaku = .M_HtsC07x02x01(0).TokiKokuzeiYoyugakuYokukiKurikoshigaku
                    decTokiDofukenYoyugakuTokiKasangaku = .M_HtsC07x02x01(0).TokiDofukenYoyugakuTokiKasangaku
                    decTokiDofukenYoyugakuYokukiKurikoshigaku = .M_HtsC07x02x01(0).TokiDofukenYoyugakuYokukiKurikoshigaku
                    decTokiShichosonYoyugakuTokiKasangaku = .M_HtsC07x02x01(0).TokiShichosonYoyugakuTokiKasangaku
                    decTokiShichosonYoyugakuYokukiKurikoshigaku = .M_HtsC07x02x01(0).TokiShichosonYoyugakuYokukiKurikoshigaku
                    decTokiKojoGendogakuOverTokiMinashigaku = .M_HtsC07x02x01(0).TokiKojoGendogakuOverTokiMinashigaku
                    decTokiKojoGendogakuOverYokukiKurikoshigaku = .M_HtsC07x02x01(0).TokiKojoGendogakuOverYokukiKurikoshigaku
                End If
            End With

            'C06
            Dim IsChohyoSakusei As Boolean = False
            If strTeishutsuKbn = "0" Then
                ' The layout is chosen from the start of the client's fiscal year. Years
                ' starting on or after the cutoff get the current sheet group, and earlier
                ' years get the "_Old" group. The group is added even when M_HtsC06 has no
                ' rows, so a main return sheet is always registered.
                If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                    ' Example: a fiscal year starting on the cutoff day or later gets HtsChihoC06,
                    ' and one starting the day before gets HtsChihoC06_Old. DateValue yields a
                    ' date with no time part, so the comparison is against the start of the cutoff
                    ' day.
                    groupcds.Add("HtsChihoC06")
                Else
                    groupcds.Add("HtsChihoC06_Old")
                End If
                ' IsC06Umu is a class-level flag, and this method only ever sets it to True.
                ' It is not cleared when the table is empty, so its value here adds to
                ' whatever it already held.
                If reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06.Count > 0 Then
                    ' IsC06Umu is set from the presence of C06 rows, not from the group code. The
                    ' group code has already been added whether or not rows exist.
                    IsC06Umu = True
                    ' Any C06 row flagged for creation is enough to add the C06x14 attachment
                    ' further down. Rows without the flag are ignored for that purpose.
                    strWhere = String.Format("ChohyoSakuseiKbn = 1")
                    ' This filter is written without quotes, unlike the JigyoYoshikiKbn filters,
                    ' so the literal 1 in the expression is a number rather than text.
                    Dim drC06 As DataRow() = reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06.Select(strWhere)
                    If drC06.Length > 0 Then
                        IsChohyoSakusei = True
                    End If
                End If
            Else
                ' This is the same date split as for TeishutsuKbn "0". Any TeishutsuKbn other
                ' than "0", including an empty one from a missing basic-info row, lands here
                ' and prints the Sono2 form.
                If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                    groupcds.Add("HtsChihoC06Sono2")
                Else
                    groupcds.Add("HtsChihoC06Sono2_Old")
                End If
                ' On the Sono2 path the rows come from M_HtsC06Sono2, not M_HtsC06. Rows in
                ' M_HtsC06 have no effect here when TeishutsuKbn is not "0".
                If reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2.Count > 0 Then
                    IsC06Umu = True
                    strWhere = String.Format("ChohyoSakuseiKbn = 1")
                    ' The same ChohyoSakuseiKbn filter is applied to the Sono2 rows. A match sets
                    ' IsChohyoSakusei, which adds C06x14 further down.
                    Dim drC06Sono2 As DataRow() = reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2.Select(strWhere)
                    If drC06Sono2.Length > 0 Then
                        IsChohyoSakusei = True
                    End If
                End If
            End If

            ' Non-zero in either direction adds the sheet. The same total also decides
            ' C20x02x05 when C20 detail rows exist.
            If decTotalKojoMisaiGaku <> 0 Then
                ' Example: a total of -1 adds HtsChihoC06x02x05, and so does 1. Only exactly zero
                ' leaves it out.
                groupcds.Add("HtsChihoC06x02x05")
            End If

            ' Only positive values count, so negative totals do not add the sheet.
            If decJugyoshaSumTotal > 0 OrElse decKintowariGaku > 0 Then
                groupcds.Add("HtsChihoC06x04x03")
            End If

            ' This cutoff must stay in step with the one used above to choose between
            ' HtsChihoC06 and HtsChihoC06_Old. Both are meant to split the same fiscal years.
            ' Years on the earlier side test the separate NogyoKeieiJumbiKin and
            ' NoyochiAsshukuGaku amounts. Later years test the combined
            ' NogyoJumbiKinAndNoyochiAsshuku amount and the patent deduction total instead.
            If MyBase.UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                ' Before the cutoff, TeishutsuKbn "0" tests the amounts. Any other TeishutsuKbn
                ' tests only whether a kbn '1' C06x05 row exists.
                If strTeishutsuKbn = "0" Then
                    ' Only the JigyoYoshikiKbn '0' amounts are tested. The kbn '1' values read
                    ' above play no part in choosing this sheet. Any single non-zero amount,
                    ' positive or negative, is enough.
                    If decKasanBumpaiChoseiForeignGaku0 <> 0 OrElse
                        decKasanForeignZeigaku0 <> 0 OrElse
                        decKasanItenShisanJotoRiekiGaku0 <> 0 OrElse
                        decGenzanJigyoShotokuForeignZeigaku0 <> 0 OrElse
                        decGenzanTokuteiHojinHaitoGaku0 <> 0 OrElse
                        decGenzanTokuteiShintakuBumpaiGaku0 <> 0 OrElse
                        decGenzanItenShisanJotoSonshitsuGaku0 <> 0 OrElse
                        decForeignKizokuShotoku0 <> 0 OrElse
                        decHikazeiSubTotal0 <> 0 OrElse
                        decShinKoshoTankoSpecialKojo0 <> 0 OrElse
                        decNogyoKeieiJumbiKinSonkinsannyu0 <> 0 OrElse
                        decNoyochiAsshukuGakuSonkinsannyu0 <> 0 OrElse
                        decKukoSeibiJumbiKinSonkinsannyu0 <> 0 OrElse
                        decChubuKukoSeibiJumbiKinSonkinsannyu0 <> 0 OrElse
                        decSaitoshiJumbiKinSonkinsannyu0 <> 0 OrElse
                        decTokubetsuJigyoEkikinsannyu0 <> 0 OrElse
                        decTokubetsuJigyoSonkinsannyu0 <> 0 OrElse
                        decForeignKimatsuJugyosha0 <> 0 OrElse
                        decForeignKimatsuSoJugyosha0 <> 0 OrElse
                        decSaikutsuSanteiShotokuGaku0 <> 0 OrElse
                        decSaikutsuSeisanhinShunyuGaku0 <> 0 OrElse
                        decSaikutsuKobutsuGaku0 <> 0 Then
                        ' The pre-cutoff list tests the separate NogyoKeieiJumbiKin and
                        ' NoyochiAsshukuGaku amounts, but not the combined amount or the patent
                        ' total. Example: PatentJotoSpecialKojoSogaku 500 with every other kbn '0'
                        ' amount zero adds C06x05 after the cutoff but not before it.
                        groupcds.Add("HtsChihoC06x05")
                    End If
                ElseIf drC06x05.Length > 0 Then
                    ' drC06x05 holds the kbn '1' selection at this point. So for a TeishutsuKbn
                    ' other than "0", any kbn '1' row adds the sheet regardless of its amounts.
                    groupcds.Add("HtsChihoC06x05")
                End If
            ElseIf strTeishutsuKbn = "0" Then
                ' The combined Nogyo/Noyochi amount and PatentJotoSpecialKojoSogaku are read
                ' only from the kbn '0' row. They are used only in this branch.
                If decKasanBumpaiChoseiForeignGaku0 <> 0 OrElse
                    decKasanForeignZeigaku0 <> 0 OrElse
                    decKasanItenShisanJotoRiekiGaku0 <> 0 OrElse
                    decGenzanJigyoShotokuForeignZeigaku0 <> 0 OrElse
                    decGenzanTokuteiHojinHaitoGaku0 <> 0 OrElse
                    decGenzanTokuteiShintakuBumpaiGaku0 <> 0 OrElse
                    decGenzanItenShisanJotoSonshitsuGaku0 <> 0 OrElse
                    decForeignKizokuShotoku0 <> 0 OrElse
                    decHikazeiSubTotal0 <> 0 OrElse
                    decShinKoshoTankoSpecialKojo0 <> 0 OrElse
                    decNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu <> 0 OrElse
                    decKukoSeibiJumbiKinSonkinsannyu0 <> 0 OrElse
                    decChubuKukoSeibiJumbiKinSonkinsannyu0 <> 0 OrElse
                    decSaitoshiJumbiKinSonkinsannyu0 <> 0 OrElse
                    decTokubetsuJigyoEkikinsannyu0 <> 0 OrElse
                    decTokubetsuJigyoSonkinsannyu0 <> 0 OrElse
                    decPatentJotoSpecialKojoSogaku <> 0 OrElse
                    decForeignKimatsuJugyosha0 <> 0 OrElse
                    decForeignKimatsuSoJugyosha0 <> 0 OrElse
                    decSaikutsuSanteiShotokuGaku0 <> 0 OrElse
                    decSaikutsuSeisanhinShunyuGaku0 <> 0 OrElse
                    decSaikutsuKobutsuGaku0 <> 0 Then
                    ' After the cutoff the list drops NogyoKeieiJumbiKinSonkinsannyu0 and
                    ' NoyochiAsshukuGakuSonkinsannyu0. A value held only in those separate columns
                    ' no longer adds the sheet.
                    groupcds.Add("HtsChihoC06x05")
                End If
            ElseIf drC06x05.Length > 0 Then
                ' This mirrors the pre-cutoff ElseIf, so the rule for a TeishutsuKbn other than
                ' "0" is the same on both sides of the cutoff.
                groupcds.Add("HtsChihoC06x05")
            End If

            ' Under external-standard taxation this sheet is added unconditionally, as are
            ' C06x05x03, C06x05x04 and C06x05x05 below, even when their amounts are all zero.
            If IsGaikeiKazeiKbn Then
                groupcds.Add("HtsChihoC06x05x02")
            End If

            If IsGaikeiKazeiKbn Then
                ' A foreign salary, interest or rent amount counts only when its own flag is
                ' also set. An unflagged non-zero amount does not add the sheet. Both
                ' business-format rows are tested regardless of TeishutsuKbn.
                If (IsForeignHoshuKyuyoGakuKbn0 AndAlso decForeignHoshuKyuyoGaku0 <> 0) OrElse
                    (IsForeignJunShiharaiRishiGakuKbn0 AndAlso decForeignJunShiharaiRishiGaku0 <> 0) OrElse
                    (IsForeignJunShiharaiChinshakuGakuKbn0 AndAlso decForeignJunShiharaiChinshakuGaku0 <> 0) OrElse
                    decForeignTannendoSonekiGaku0 <> 0 OrElse
                    decGaikeiForeignKimatsuJugyosha0 <> 0 OrElse
                    decHikazeiRingyoHoshuKyuyoGaku0 <> 0 OrElse
                    decHikazeiRingyoJunShiharaiRishiGaku0 <> 0 OrElse
                    decHikazeiRingyoJunShiharaiChinshakuGaku0 <> 0 OrElse
                    decHikazeiKobutsuHoshuKyuyoGaku0 <> 0 OrElse
                    decHikazeiKobutsuJunShiharaiRishiGaku0 <> 0 OrElse
                    decHikazeiKobutsuJunShiharaiChinshakuGaku0 <> 0 OrElse
                    decHikazeiNogyoHoshuKyuyoGaku0 <> 0 OrElse
                    decHikazeiNogyoJunShiharaiRishiGaku0 <> 0 OrElse
                    decHikazeiNogyoJunShiharaiChinshakuGaku0 <> 0 OrElse
                    decSanteiHoshuKyuyoGaku0 <> 0 OrElse
                    decSanteiJunShiharaiRishiGaku0 <> 0 OrElse
                    decSanteiJunShiharaiChinshakuGaku0 <> 0 OrElse
                    decSeisanShunyuGaku0 <> 0 OrElse
                    decKazeiStandardKobutsuGaku0 <> 0 OrElse
                    (IsForeignHoshuKyuyoGakuKbn1 AndAlso decForeignHoshuKyuyoGaku1 <> 0) OrElse
                    (IsForeignJunShiharaiRishiGakuKbn1 AndAlso decForeignJunShiharaiRishiGaku1 <> 0) OrElse
                    (IsForeignJunShiharaiChinshakuGakuKbn1 AndAlso decForeignJunShiharaiChinshakuGaku1 <> 0) OrElse
                    decForeignTannendoSonekiGaku1 <> 0 OrElse
                    decGaikeiForeignKimatsuJugyosha1 <> 0 OrElse
                    decHikazeiRingyoHoshuKyuyoGaku1 <> 0 OrElse
                    decHikazeiRingyoJunShiharaiRishiGaku1 <> 0 OrElse
                    decHikazeiRingyoJunShiharaiChinshakuGaku1 <> 0 OrElse
                    decHikazeiKobutsuHoshuKyuyoGaku1 <> 0 OrElse
                    decHikazeiKobutsuJunShiharaiRishiGaku1 <> 0 OrElse
                    decHikazeiKobutsuJunShiharaiChinshakuGaku1 <> 0 OrElse
                    decHikazeiNogyoHoshuKyuyoGaku1 <> 0 OrElse
                    decHikazeiNogyoJunShiharaiRishiGaku1 <> 0 OrElse
                    decHikazeiNogyoJunShiharaiChinshakuGaku1 <> 0 OrElse
                    decSanteiHoshuKyuyoGaku1 <> 0 OrElse
                    decSanteiJunShiharaiRishiGaku1 <> 0 OrElse
                    decSanteiJunShiharaiChinshakuGaku1 <> 0 OrElse
                    decSeisanShunyuGaku1 <> 0 OrElse
                    decKazeiStandardKobutsuGaku1 <> 0 Then
                    ' The kbn '0' and kbn '1' halves share one OrElse chain. The sheet is
                    ' therefore added once even when both rows qualify.
                    groupcds.Add("HtsChihoC06x05x02x02")
                End If
            End If

            ' This sheet depends on the separate IsGaikeiKazeiSeisanIgaiKbn flag, not on
            ' IsGaikeiKazeiKbn. It can appear even when the other external-standard sheets do
            ' not.
            If IsGaikeiKazeiSeisanIgaiKbn Then
                ' Any one of the six C06x05x02x03 amounts being non-zero, positive or negative, is
                ' enough. Because the table is unfiltered, these amounts come from its first row
                ' only.
                If decShunyuOtherShihonkin <> 0 OrElse
                    decTokuteiKogaishaKabushikiKojoGaku <> 0 OrElse
                    decHikazeiKojoGaku <> 0 OrElse
                    decTokureiHoGaku <> 0 OrElse
                    decTokureiChoboGaku <> 0 OrElse
                    decForeignSashihikiGaku <> 0 Then
                    groupcds.Add("HtsChihoC06x05x02x03")
                End If
            End If

            ' The test is strictly greater than 50, so a rate of exactly 50 does not add the
            ' sheet. IsGaikeiKazeiKbn must also be set.
            If IsGaikeiKazeiKbn AndAlso decTokuteiKabuChoboRate > 50 Then
                groupcds.Add("HtsChihoC06x05x02x04")
            End If

            If IsGaikeiKazeiKbn Then
                groupcds.Add("HtsChihoC06x05x03")
            End If

            If IsGaikeiKazeiKbn Then
                If decHakenmotoShiharaiTotal0 <> 0 OrElse
                    decHakensakiRodoHoshuKyuyoTotal0 <> 0 OrElse
                    decHakensakiShiharaiTotal0 <> 0 OrElse
                    decHakenmotoShiharaiTotal1 <> 0 OrElse
                    decHakensakiRodoHoshuKyuyoTotal1 <> 0 OrElse
                    decHakensakiShiharaiTotal1 <> 0 Then
                    groupcds.Add("HtsChihoC06x05x03x02")
                End If
            End If

            If IsGaikeiKazeiKbn Then
                groupcds.Add("HtsChihoC06x05x04")
            End If

            If IsGaikeiKazeiKbn Then
                groupcds.Add("HtsChihoC06x05x05")
            End If

            If IsGaikeiKazeiKbn Then
                ' Only positive deduction amounts count here. Zero or negative values in both
                ' rows leave the sheet out.
                If 0 < decFukakachiKojogaku0 OrElse 0 < decFukakachiKojogaku1 Then
                    groupcds.Add("HtsChihoC06x05x06x03")
                End If
            End If

            ' For TeishutsuKbn "1" this sheet is always added. No amount is checked.
            If strTeishutsuKbn = "1" Then
                ' Example: TeishutsuKbn "1" with ShunyuSubTotal zero still adds HtsChihoC06x06.
                ' TeishutsuKbn "0" never adds it, whatever the amount.
                groupcds.Add("HtsChihoC06x06")
            End If

            ' Positive amounts in either business-format row add the sheet. Negative amounts
            ' are ignored.
            If decToukibunKojoMisaiKessonTotal0 > 0 OrElse
                decToukibunKojoMisaiKessonGaku0 > 0 OrElse
                decToukibunKojoMisaiKessonTotal1 > 0 OrElse
                decToukibunKojoMisaiKessonGaku1 > 0 Then
                ' Example: ToukibunKojoMisaiKessonTotal0 at -50 with the other three at zero
                ' leaves HtsChihoC06x09 out. ToukibunKojoMisaiKessonGaku1 at 1 adds it.
                groupcds.Add("HtsChihoC06x09")
            End If

            ' Either the upper or lower line of either row being positive is enough.
            If decTokiKojoGakuJodan0 > 0 OrElse
                decTokiKojoGakuGedan0 > 0 OrElse
                decTokiKojoGakuJodan1 > 0 OrElse
                decTokiKojoGakuGedan1 > 0 Then
                ' Example: TokiKojoGakuGedan1 at 10 with the other three values at zero still adds
                ' HtsChihoC06x11. All four at -1 leave it out.
                groupcds.Add("HtsChihoC06x11")
            End If

            ' IsChohyoSakusei is set only in the C06 block above. It comes from a ChohyoSakuseiKbn
            ' = 1 row in whichever C06 table matches TeishutsuKbn.
            If IsChohyoSakusei Then
                groupcds.Add("HtsChihoC06x14")
            End If

            'C07x02
            Dim IsC07x02Sono1 As Boolean = False
            ' IsChihoForeignZeiChohyoKbn decides which one of the two C07x02 forms can be
            ' printed. They are never both added. Sono1 looks only at the upper-line (Jodan)
            ' amounts.
            If Not IsChihoForeignZeiChohyoKbn Then
                ' Example: with the flag False, TokiKojoForeignZeiJodan 0 and
                ' YokukiKurikoshigakuYokukiKeiJodan 200 add HtsC07x02Sono1. If both Jodan values
                ' are zero, Gedan amounts alone do not add it.
                If decTokiKojoForeignZeiJodan <> 0 OrElse decYokukiKurikoshigakuYokukiKeiJodan <> 0 Then
                    groupcds.Add("HtsC07x02Sono1")
                    IsC07x02Sono1 = True
                End If
            End If

            ' IsC07x02Sono1 and IsC07x02Sono2 record whether a form was registered. The C07x02x01
            ' and C07x02x02 tests further down read them.
            Dim IsC07x02Sono2 As Boolean = False
            ' Sono2 looks at both the upper-line and lower-line amounts. Non-zero values in
            ' either direction qualify.
            If IsChihoForeignZeiChohyoKbn Then
                ' Example: with the flag True and only TokiKojoForeignZeiGedan at -10 non-zero,
                ' HtsC07x02Sono2 is added.
                If decTokiKojoForeignZeiJodan <> 0 OrElse
                    decTokiKojoForeignZeiGedan <> 0 OrElse
                    decYokukiKurikoshigakuYokukiKeiJodan <> 0 OrElse
                    decYokukiKurikoshigakuYokukiKeiGedan <> 0 Then
                    groupcds.Add("HtsC07x02Sono2")
                    IsC07x02Sono2 = True
                End If
            End If

            ' IsYoyugaku is True if any of the carry-over amounts is positive. It is not added
            ' by itself, but feeds both the C07x02x01 and C20x04x01 choices.
            Dim IsYoyugaku As Boolean = False
            ' Every term uses > 0, so negative carry-over amounts never set IsYoyugaku. Example:
            ' all sixteen at -1 leave it False.
            If decTotalKokuzeiYoyugakuTokiKasangaku > 0 OrElse
                decTotalKokuzeiYoyugakuYokukiKurikoshigaku > 0 OrElse
                decTotalDofukenYoyugakuTokiKasangaku > 0 OrElse
                decTotalDofukenYoyugakuYokukiKurikoshigaku > 0 OrElse
                decTotalShichosonYoyugakuTokiKasangaku > 0 OrElse
                decTotalShichosonYoyugakuYokukiKurikoshigaku > 0 OrElse
                decTotalYoyugakuTokiMinashigaku > 0 OrElse
                decTotalYoyugakuYokukiKurikoshigaku > 0 OrElse
                decTokiKokuzeiYoyugakuTokiKasangaku > 0 OrElse
                decTokiKokuzeiYoyugakuYokukiKurikoshigaku > 0 OrElse
                decTokiDofukenYoyugakuTokiKasangaku > 0 OrElse
                decTokiDofukenYoyugakuYokukiKurikoshigaku > 0 OrElse
                decTokiShichosonYoyugakuTokiKasangaku > 0 OrElse
                decTokiShichosonYoyugakuYokukiKurikoshigaku > 0 OrElse
                decTokiKojoGendogakuOverTokiMinashigaku > 0 OrElse
                decTokiKojoGendogakuOverYokukiKurikoshigaku > 0 Then
                IsYoyugaku = True
            End If

            ' The carry-over detail sheet is printed only alongside a C07x02 form that was
            ' actually added above. Positive carry-over amounts alone are not enough.
            If IsC07x02Sono1 OrElse IsC07x02Sono2 Then
                If IsYoyugaku Then
                    ' Example: Sono1 added and TotalYoyugakuTokiMinashigaku at 1 add HtsC07x02x01.
                    ' The same amount with neither form added does not.
                    groupcds.Add("HtsC07x02x01")
                End If
            End If

            ' Three things are all required: detail rows must exist, the prefectural
            ' designation flag must be set, and one of the C07x02 forms must have been added.
            With reportData.HtsPrintResultClass.HtsC07x02x02MeisaiResultData
                ' Only the existence of detail rows is checked here. The contents of the rows are
                ' not read.
                If .M_HtsC07x02x02Meisai.Count <> 0 Then
                    If IsSeireiDofukenTekiyoUmu Then
                        If IsC07x02Sono1 OrElse IsC07x02Sono2 Then
                            groupcds.Add("HtsC07x02x02")
                        End If
                    End If
                End If
            End With

            ' CheckWordProcesserOutput is called only when rows exist, because AndAlso
            ' short-circuits. Both the rows and the check are required.
            If reportData.HtsPrintResultClass.HtsWC07x03ResultData.M_HtsWC07x03.Count > 0 AndAlso CheckWordProcesserOutput("HtsWC07x03Edit") Then
                ' The key passed to CheckWordProcesserOutput names this sheet's edit data. The
                ' municipal word-processor sheet further down passes its own key.
                groupcds.Add("HtsWChiho07x03")
            End If

            'C10
            If Not strTodofukenBunkatuKbn.Equals("0") Then
                ' HiSeizo is chosen only when all three hold: the industry flag is set, the
                ' prefectural split code is "1" or "3", and the applied split basis is "0".
                ' Every other combination, including unrecognised codes, prints the Seizo
                ' sheet.
                If IsGyoshukbn AndAlso
                    (strTodofukenBunkatuKbn.Equals("1") OrElse strTodofukenBunkatuKbn.Equals("3")) AndAlso
                    strTekiyoJigyoBunkatsuKijunKbn.Equals("0") Then
                    ' Example: Gyoshukbn True, prefectural code "1" and split basis "0" give
                    ' HiSeizo. Changing the prefectural code to "2" gives Seizo.
                    groupcds.Add("HtsChihoC10HiSeizo")
                Else
                    groupcds.Add("HtsChihoC10Seizo")
                End If
            End If

            'C20
            If reportData.HtsPrintResultClass.HtsC20MeisaiResultData.M_HtsC20Meisai.Count > 0 Then
                ' IsC20Umu is also class-level and only set to True here. It gates C20x04,
                ' C20x04x01 and C20x04x02 below.
                IsC20Umu = True
                ' The C20 group is added whenever detail rows exist. This does not depend on
                ' TeishutsuKbn or the fiscal-year cutoff.
                groupcds.Add("HtsChihoC20")
                ' This reuses the C06x02x05 total. C06x02x05 and C20x02x05 therefore appear
                ' together whenever C20 rows exist and the total is non-zero.
                If decTotalKojoMisaiGaku <> 0 Then
                    groupcds.Add("HtsChihoC20x02x05")
                End If
            End If

            ' IsC20x04 records that HtsC20x04 was registered. Both municipal detail sheets below
            ' require it.
            Dim IsC20x04 As Boolean = False
            If IsC20Umu Then
                ' Only the lower-line (Gedan) amounts decide C20x04. The upper-line amounts
                ' belong to the C07x02 forms.
                If decTokiKojoForeignZeiGedan <> 0 OrElse decYokukiKurikoshigakuYokukiKeiGedan <> 0 Then
                    ' Example: TokiKojoForeignZeiGedan 0 and YokukiKurikoshigakuYokukiKeiGedan -5
                    ' add HtsC20x04 when IsC20Umu is True.
                    groupcds.Add("HtsC20x04")
                    IsC20x04 = True
                End If
            End If

            ' The municipal carry-over sheet needs C20 detail rows, the C20x04 sheet and a
            ' positive carry-over amount.
            If IsC20Umu Then
                If IsC20x04 Then
                    If IsYoyugaku Then
                        ' C07x02x01 and C20x04x01 share IsYoyugaku. One positive carry-over amount
                        ' can add both, provided each has its own form registered.
                        groupcds.Add("HtsC20x04x01")
                    End If
                End If
            End If

            ' Like the prefectural version, this needs detail rows, the municipal designation
            ' flag and the C20x04 sheet.
            With reportData.HtsPrintResultClass.HtsC20x04x02MeisaiResultData
                ' IsC20Umu is checked before Count, so the detail table is not consulted at all
                ' when IsC20Umu is False.
                If IsC20Umu AndAlso .M_HtsC20x04x02Meisai.Count <> 0 Then
                    If IsSeireiShichosonTekiyoUmu Then
                        If IsC20x04 Then
                            groupcds.Add("HtsC20x04x02")
                        End If
                    End If
                End If
            End With

            ' This has the same rows-then-check order as the prefectural word-processor sheet.
            If reportData.HtsPrintResultClass.HtsWC20x05ResultData.M_HtsWC20x05.Count > 0 AndAlso CheckWordProcesserOutput("HtsWC20x05Edit") Then
                ' This sheet is added after the C20 detail sheets, so it follows them in the list
                ' order handed on below.
                groupcds.Add("HtsWChiho20x05")
            End If

            ' As with the prefectural split, an empty code from a missing HtsChihoBasicInfo
            ' row is not "0". So C22x02 is added whenever that row is missing.
            If strShichosonBunkatuKbn <> "0" Then
                ' Example: municipal code "1" adds HtsChihoC22x02. Only the exact code "0" leaves
                ' it out.
                groupcds.Add("HtsChihoC22x02")
            End If

            ' This repeats the outer test, so inside this branch it always holds.
            If reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Count <> 0 Then
                ' For TeishutsuKbn "0" this reads the first M_HtsC06x05 row when one exists.
                ' For "1" the two business formats are found by the JigyoYoshikiKbn filter
                ' used above, and a missing row counts as not asking for the sheet.
                If strTeishutsuKbn = "0" AndAlso reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05.Count <> 0 AndAlso reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05(0).IryoHojinShotokuKeisanSakuseiKbn Then
                    ' This branch reads the flag through the typed property of the table's first
                    ' row. The TeishutsuKbn "1" branch instead goes through
                    ' IsIryoHojinShotokuSakusei, which filters by kbn and applies
                    ' NullReplace.NBool.
                    groupcds.Add("HtsIryoHojinShotoku")
                End If
                ' The "0" and "1" tests are separate If statements. A single TeishutsuKbn value
                ' can satisfy only one of them.
                If strTeishutsuKbn = "1" Then
                    ' For electricity-supply companies only the kbn '1' row's flag counts. The
                    ' kbn '0' row's flag is ignored here.
                    If IsDenki AndAlso IsIryoHojinShotokuSakusei("1") Then
                        ' Example: TeishutsuKbn "1", IsDenki True, the kbn '0' row flagged and the
                        ' kbn '1' row not flagged. No sheet is added in that case.
                        groupcds.Add("HtsIryoHojinShotoku")
                    End If
                    ' For all other companies the sheet is added if either row asks for it. A
                    ' company that matches both this and the test above is not possible,
                    ' because IsDenki decides which one runs, so the group is added at most
                    ' once in this block.
                    If Not IsDenki Then
                        ' Example: IsDenki False with only the kbn '0' row flagged adds the sheet.
                        ' OrElse stops at the first True, so the kbn '1' lookup runs only when the
                        ' kbn '0' lookup returns False.
                        If IsIryoHojinShotokuSakusei("0") OrElse IsIryoHojinShotokuSakusei("1") Then
                            groupcds.Add("HtsIryoHojinShotoku")
                        End If
                    End If
                End If
            End If

            ' These visibility settings are applied only when office data exists. Otherwise
            ' the print options are left as they were. The two extra copy types are shown as
            ' the input copy and the duplicate copy.
            TeishutsuVisible = True
            ' JumenVisible is the only option set to False here. The five other Visible options
            ' are set to True.
            JumenVisible = False
            Etc1Caption = "入力用"
            Etc1Visible = True
            Etc2Caption = "写し用"
            Etc2Visible = True
            HikaeVisible = True
            JimushoHikaeVisible = True

        Else

            ' groupcds is always empty at this point, so this branch always passes a single
            ' empty group code on instead of an empty list.
            If groupcds.Count = 0 Then
                ' The single empty code is passed through RefineGroupCodeByReportType and
                ' GetReportList like any other group code.
                groupcds.Add("")
            End If

        End If

        'レポートグループを登録
        groupcds = RefineGroupCodeByReportType(groupcds)
        ' Codes reach GetReportList in the order they were added above, after
        ' RefineGroupCodeByReportType has processed them. ToArray(GetType(String)) throws
        ' InvalidCastException if any element is not a String, so only strings may be added to
        ' groupcds.
        GetReportList(CType(groupcds.ToArray(GetType(String)), String()), True)

    End Sub

    ''' <summary>
    ''' This finds the first M_HtsC06x05 row whose JigyoYoshikiKbn equals strKbn and returns its
    ''' IryoHojinShotokuKeisanSakuseiKbn flag. The callers in SetGroupList pass "0" or "1", matching
    ''' the quoted filters used there.
    ''' </summary>
    Private Function IsIryoHojinShotokuSakusei(ByVal strKbn As String) As Boolean
        ' strKbn is placed inside quotes in the filter, so it is compared as text, just like the
        ' '0' and '1' filters in SetGroupList.
        Dim dr As DataRow() = reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05.Select(String.Format("JigyoYoshikiKbn = '{0}'", strKbn))
        ' AndAlso skips the indexer when no row matches, so a missing business-format row returns
        ' False instead of raising an index error. Only the first matching row's flag is read.
        Return dr.Length > 0 AndAlso NullReplace.NBool(dr(0)("IryoHojinShotokuKeisanSakuseiKbn"))
    End Function

#End Region


End Class
