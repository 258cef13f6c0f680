' Prints a statement of applied amounts: a header block of taxpayer and fiscal-period details,
' followed by detail rows that each give a legal-article reference, a category number and an
' amount. There are two layouts. The normal layout has 20 rows per page and groups similar rows.
' The original layout has 8 rows per page, numbers its rows and includes asset and schedule
' columns. OutputEdit picks the form definition and print layers, then calls GetMaxPage.
' GetMaxPage loads the detail rows into the shared member table and returns the page count.
' OutputEdit then opens one form per page and calls EditDataSet, which hands off to the
' layout-specific editor. The page counter and the row cursor are member fields, so they carry the
' position from one page to the next.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
#Region "包括別表Ａ（適用額明細書　適用事業年度適用額）"
''' <summary>
''' Report editor for the applied-amount statement. It is driven page by page by OutputEdit. Member
''' fields keep the print position between calls to EditDataSet.
''' </summary>
<ClassVersionAttribute("11.4.2")> _
Public Class HtsTeikiyogakumeisaiEdit
    Inherits HtsEditBase

#Region "定数"

    '呼出し元クラス名
    Private Const ClassName As String = "HtsTeikiyogakumeisaiEdit"

    ''' <summary>
    ''' 帳票定義体のファイルID(原本)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OriginalFormId As String = "CorHtsTekiyogakumeisaiOriginal"

    ''' <summary>
    ''' 帳票定義体のファイルID(通常)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NormalFormId_2 As String = "CorHtsTekiyogakumeisai_2"

    ''' <summary>
    ''' 帳票定義体のファイルID(OCR_Mono)(通常)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OCRMonoFormID_2 As String = "CorHtsTekiyogakumeisaiMono_2"

    ''' <summary>
    ''' 帳票定義体のファイルID(OCR_Direct)(通常)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OCRDirectFormID_2 As String = "CorHtsTekiyogakumeisaiDirect_2"

    ''' <summary>
    ''' 読み込み対象とする様式の行数(通常)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NormalDetailCount As Integer = 20

    ''' <summary>
    ''' 読み込み対象とする様式の行数(原本)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OriginalDetailCount As Integer = 8

    ''' <summary>
    ''' 元号：元
    ''' </summary>
    Private Const FirstYearName As String = "元"

    ''' <summary>
    ''' グループコード
    ''' </summary>
    ''' <remarks></remarks>
    Private Const GroupCode As String = "HtsTeikiyogakumeisai"

    ''' <summary>
    ''' 事業年度日付フォーマット
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OriginalDateFormat As String = "{0}.{1}.{2}"

    ''' <summary>
    ''' 適用条項の書式
    ''' </summary>
    Private Const TekiyoJokoFormat As String = "{0}{1}{2}{3}{4}"

    ''' <summary>
    ''' 条、項、号の書式
    ''' </summary>
    Private Const FormatA As String = "第{0}条{1}"
    ''' <summary>
    ''' Builds the paragraph part of an article reference in EditTekiyoJoko. It is only used when
    ''' the paragraph value is not empty.
    ''' </summary>
    Private Const FormatB As String = "第{0}項"
    ''' <summary>
    ''' Builds the item part of an article reference in EditTekiyoJoko. It is only used when the
    ''' item value is not empty.
    ''' </summary>
    Private Const FormatD As String = "第{0}号"

    ''' <summary>
    ''' 別表項目の書式
    ''' </summary>
    Private Const BeppyoNumberFormat As String = "{0}「{1}」"

#End Region

#Region "メンバー変数"

    ''' <summary>
    ''' The submission-date fields below are copied from the customize data in OutputEdit. A value
    ''' of 0 or less in year, month or day means that part is not printed.
    ''' </summary>
    Private teishutsuEra As String = String.Empty           '提出年度 元号
    Private teishutsuYear As Integer = Nothing              '提出年度 年
    Private teishutsuMonth As Integer = Nothing             '提出年度 月
    Private teishutsuDay As Integer = Nothing               '提出年度 日
    ''' <summary>
    ''' Printed as the current sheet number. Each editor increments it once per page, so sheet 1 is
    ''' printed first.
    ''' </summary>
    Private currentPage As Integer = 1                      '現在の出力ページ数
    ''' <summary>
    ''' Set by GetMaxPage. It controls the page loop and is printed as the total sheet count.
    ''' </summary>
    Private maxPage As Integer = 0                          '最大ページ数
    ''' <summary>
    ''' Index of the next detail row in tekiyogakuListMeisai. Each page's loop starts from this
    ''' value and leaves it pointing at the first row of the following page.
    ''' </summary>
    Private outRowIndex As Integer = Nothing                '転記データ出力対象のインデックス
    ''' <summary>
    ''' True only when OutputEdit chose the original form. It decides both the page size in
    ''' GetMaxPage and which editor EditDataSet calls.
    ''' </summary>
    Private isOriginal As Boolean = False                   '原本出力モードフラグ
    ''' <summary>
    ''' Set to True when OCR printing is requested on monochrome, hard-copy, Kiritori output. It
    ''' selects the mono form and the "A,B" layers.
    ''' </summary>
    Private isOCRMFlg As Boolean = False                    'OCR Mono フラグ
    ''' <summary>
    ''' Detail rows to be printed, filled by GetMaxPage before any page is edited. Both editors read
    ''' their rows from here, not from info.Data.
    ''' </summary>
    Private tekiyogakuListMeisai As New HtsTekiyogakuMeisaiMeisaiData           '適用額明細書出力対象
    ''' <summary>
    ''' When True, the original layout also prints rows whose amount is zero. The normal layout
    ''' always drops them.
    ''' </summary>
    Private isZeroMeisaiOutputKbn As Boolean = False               ''明細0出力フラグ
#End Region

#Region "帳票出力処理"
    ''' <summary>
    ''' 帳票出力
    ''' </summary>
    ''' <param name="Report">帳票編集エンジン</param>
    ''' <param name="info">出力指示情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' formId starts as the normal form. The selection below only changes it for e-Tax, OCR,
        ' direct-print or original cases.
        Dim customizeData As HtsReportDataHolderData = Nothing
        Dim formId As String = NormalFormId_2
        Dim printWith As Boolean = False
        Dim IsFormOpen As Boolean = False
        Dim layerName As String = ""

        'データ取得
        customizeData = CType(info.Customize, HtsReportDataHolderData)
        ' Submission date parts are stored in fields so that NormalEditDataSet can print them on
        ' every page.
        teishutsuEra = customizeData.TeishutsuEra
        teishutsuYear = customizeData.TeishutsuYear
        teishutsuMonth = customizeData.TeishutsuMonth
        teishutsuDay = customizeData.TeishutsuDay
        isZeroMeisaiOutputKbn = customizeData.ZeroMeisaiOutputKbn
        ' Reset on every call, so a previous run in original mode does not carry over. Only the
        ' original-form branch below sets it to True again.
        isOriginal = False ' 初期化

        '原本出力モードかどうかを判断する
        'OCR情報設定時
        If customizeData.OCRPrintKbn AndAlso
           ReportCommonInfo.Instance.Color = False AndAlso
           ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Hard AndAlso
           ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Kiritori Then

            ' OCR output counts as monochrome only if all four conditions hold. Colour output or
            ' any other output or print kind uses the colour OCR forms.
            isOCRMFlg = True
        End If

        'Etax定義体選択
        If ReportCommonInfo.Instance.Etax = True Then
            ' e-Tax output always uses the normal form, whatever the OCR or print settings are.
            formId = NormalFormId_2
        Else
            'OCR処理
            If customizeData.OCRPrintKbn Then
                ' OCR selection order: the monochrome Kiritori case takes the mono form, direct
                ' printing takes the direct form, and anything else falls back to the normal form.
                If isOCRMFlg = True Then
                    formId = OCRMonoFormID_2
                Else
                    If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Direct Then
                        formId = OCRDirectFormID_2
                    Else
                        formId = NormalFormId_2
                    End If
                End If
            Else
                ' Without OCR, direct printing still uses the direct form. Only non-direct
                ' printing can reach the original-form check.
                If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Direct Then
                    formId = OCRDirectFormID_2
                Else
                    '添付省略様式による引き合わせ
                    If customizeData.HikaeYoshikiKbn Then
                        ' The original form is used only when the abbreviated-form flag is set and
                        ' the report kind is Kiritori or Orijinal. It then jumps past the
                        ' normal-form assignment so that formId and isOriginal stay as set here.
                        If info.ReportSyurui = ReportSyurui.Kiritori OrElse
                           info.ReportSyurui = ReportSyurui.Orijinal Then
                            formId = OriginalFormId
                            isOriginal = True
                            GoTo SkipInit
                        End If

                    End If
                    formId = NormalFormId_2
                End If
            End If
        End If

' Every branch of the form selection meets here. GetMaxPage depends on isOriginal being final by
' this point.
SkipInit:

        ' The Finally block closes a form that is still open if an edit step throws between
        ' FormOpen and FormClose.
        Try

            '最大ページ数をGET
            maxPage = GetMaxPage(info.Data, isOriginal)
            ' The row cursor starts at the first detail row. Each page's editor advances it, so
            ' page n continues where page n-1 stopped.
            outRowIndex = 0

            For tmpPageNum As Integer = 1 To maxPage

                ' A new form instance is opened for each page. All text and visibility calls made
                ' in the editors go to this open form.
                Report.FormOpen(formId, False)

                IsFormOpen = True
                layerName = ""
                ' The layer list depends on the print kind. Direct printing shows "A" and turns on
                ' position correction. Kiritori printing chooses layers by OCR colour mode, by
                ' original mode, or by report kind (Hanko/Atena "A,E", Kiritori "A,E,G", Orijinal
                ' "A,E,H"). Any other combination leaves the list empty.
                Select Case ReportCommonInfo.Instance.PrintSyurui

                    Case PrintSyurui.Direct
                        layerName = "A"
                        printWith = True

                    Case PrintSyurui.Kiritori
                        'OCRの場合
                        If customizeData.OCRPrintKbn Then

                            If isOCRMFlg = True Then
                                layerName = "A,B"
                            Else
                                layerName = "A,B,C,D"
                            End If
                        Else
                            If isOriginal = True Then
                                layerName = "A,B"
                            Else
                                ' 印刷帳票種類に応じたレイヤーに表示するか設定する
                                Select Case info.ReportSyurui
                                    Case ReportSyurui.Hanko, ReportSyurui.Atena
                                        layerName = "A,E"
                                    Case ReportSyurui.Kiritori
                                        layerName = "A,E,G"
                                    Case ReportSyurui.Orijinal
                                        layerName = "A,E,H"
                                End Select
                            End If
                        End If
                End Select

                Report.LayerSet(layerName)

                ' 直接入力なら印字位置補正をかける
                If printWith = True Then
                    ' Only the direct-print case sets printWith, so position correction is applied
                    ' only to direct printing.
                    Call PositionSetting(Report, info)
                End If

                Call EditDataSet(Report, info)
                ' The form is closed and the flag cleared at the end of each page, so the Finally
                ' block does not close it a second time.
                Report.FormClose()
                IsFormOpen = False

            Next

        Finally
            If IsFormOpen Then Report.FormClose()
        End Try
    End Sub


    ''' <summary>
    ''' 編集処理
    ''' </summary>
    ''' <param name="Report">帳票編集エンジン情報</param>
    ''' <param name="info">出力指示情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' Chooses the editor from the mode fixed in OutputEdit. The same mode must have been used
        ' in GetMaxPage for the page count and the rows per page to match.
        If isOriginal Then
            OriginalEditDataSet(Report, info)
        Else
            NormalEditDataSet(Report, info)
        End If
    End Sub

    ''' <summary>
    ''' 編集処理(通常出力)
    ''' </summary>
    ''' <param name="report">帳票編集エンジン情報</param>
    ''' <param name="info">出力指示情報</param>
    ''' <remarks></remarks>
    Private Sub NormalEditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Fills one normal-layout page: header fields from the basic, client and detail master
        ' tables, then up to NormalDetailCount detail rows starting at outRowIndex.
        Dim basicInfo As New HtsBasicInfoData() ' 別表一の情報
        Dim komonsakiInfo As New CmmKomonsakiInfoData()         '顧問先情報
        Dim b010Info As New HtsB010CommonData() ' 別表一（０１０）の情報共通部
        Dim b01Info As New HtsB01Data()         ' 別表一（０１０）固有分
        Dim saiteishutsu As Boolean             ' 再提出チェックボックスフラグ
        Dim teishutsuYoshiki As Boolean         ' 提出様式チェックボックスフラグ
        Dim kubun As Boolean    ''区分可否フラグ
        Dim outText As String
        Dim yymmdd As Date
        Dim wkIndex As Integer  ' ループ用汎用カウンタ
        Dim wkLoop As String
        Dim jigyoshumokuName As String
        Dim Address1 As String
        Dim Address2 As String
        Dim Era As String
        Dim tekiyogakuMeisaiKyotsuData As New HtsTekiyogakuMeisaiKyotsuData
        Dim tekiyogakuMeisaiMeisaiData As New HtsTekiyogakuMeisaiMeisaiData
        Dim customizeData As HtsReportDataHolderData = Nothing

        outText = ""
        kubun = True            '区分欄の可否フラグ
        saiteishutsu = True     '再提出チェックボックスフラグ
        teishutsuYoshiki = True 'フォーム選択フラグ

        ' データセットより各テーブルデータ取得（データセット連結）
        basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
        komonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo")) '顧問先情報(印刷用顧問先番号)
        b010Info.Merge(info.Data.Tables("M_HtsB010Common"))
        b01Info.Merge(info.Data.Tables("M_HtsB01"))
        tekiyogakuMeisaiKyotsuData.Merge(info.Data.Tables("M_HtsTekiyogakuMeisaiKyotsu"))
        ' The detail rows come from the member list prepared by GetMaxPage (grouped, nonzero
        ' amounts, ordered by MeisaiID), not from the raw table in info.Data.
        tekiyogakuMeisaiMeisaiData.Merge(tekiyogakuListMeisai.Tables("M_HtsTekiyogakuMeisaiMeisai"))


        If info.ReportSyurui <> ReportSyurui.Hanko Then
            teishutsuYoshiki = False
        End If


        'カスタマイズデータファイルよりデータGET
        customizeData = CType(info.Customize, HtsReportDataHolderData)

        ' If no submission era was supplied, the era comes from HtsReportCommon's default.
        Era = If(Not String.IsNullOrEmpty(teishutsuEra), teishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())
        report.Text("NendoG", Era)

        ' 提出年度(年)
        If teishutsuYear > 0 Then
            ' A year of 1 prints the first-year character instead of a number. Any other year uses
            ' the "##" format, so a year of 5 prints as "5" with no leading zero.
            report.Text("NendoY", IIf(teishutsuYear = 1, FirstYearName, teishutsuYear.ToString("##")))
        End If

        ' 事業年度(月)
        If 0 < teishutsuMonth Then
            report.Text("NendoM", teishutsuMonth.ToString("##"))
        End If

        ' 事業年度(日)
        If 0 < teishutsuDay Then
            report.Text("NendoD", teishutsuDay.ToString("##"))
        End If

        '納税地等欄
        'D10_1:Line1
        outText = ""
        ' The same rule applies to each header field from here on: when the B010 flag is False the
        ' client master value is printed, and when it is True the value entered in the B010 common
        ' table overrides it. Row 0 must exist in both tables.
        If b010Info.M_HtsB010Common(0).ZeimushoNameKbn = False Then
            outText = komonsakiInfo.M_CmmKomonsakiInfo(0).TeishutsusakiZeimushoName
        Else
            outText = b010Info.M_HtsB010Common(0).ZeimushoName
        End If
        report.Text("ZeimushoName", outText)

        '!! 以下の項目はレイアウトカスタマイズにて対応済
        '事業年度(電子記録)

        '会計提出期間自
        Dim komonsaki As KomonsakiSelectData = UserContext.Komonsaki
        report.Text("FromJigyoNendoG", HtsReportCommon.CreateDateStringYmd(komonsaki.FromJigyoNendo, "g"))
        ' ◆令和対応 =======================================>>>>>>>>>>>>>>>>
        yymmdd = UserContext.Komonsaki.FromJigyoNendo
        ' Exactly one of the two era circles is shown for the period start, depending on whether
        ' the start date falls before the fixed cut-over date. The same check is repeated below
        ' for the period end.
        If yymmdd < DateValue("2019/05/01") Then
            report.Visible("Circle-FromJigyoNendoEra-H", True)
            report.Visible("Circle-FromJigyoNendoEra-R", False)
        Else
            report.Visible("Circle-FromJigyoNendoEra-H", False)
            report.Visible("Circle-FromJigyoNendoEra-R", True)
        End If
        ' <<<<<<<<<<<<<<<<<================================================================
        report.Text("FromJigyoNendoY", HtsReportCommon.CreateDateStringYmdWakuAri(komonsaki.FromJigyoNendo, "y"))  '20170620 H29改正
        report.Text("FromJigyoNendoM", HtsReportCommon.CreateDateStringYmd(komonsaki.FromJigyoNendo, "m"))
        report.Text("FromJigyoNendoD", HtsReportCommon.CreateDateStringYmd(komonsaki.FromJigyoNendo, "d"))

        '会計提出期間至
        report.Text("ToJigyoNendoG", HtsReportCommon.CreateDateStringYmd(komonsaki.ToJigyoNendo, "g"))
        ' ◆令和対応 =======================================>>>>>>>>>>>>>>>>
        yymmdd = UserContext.Komonsaki.ToJigyoNendo
        If yymmdd < DateValue("2019/05/01") Then
            report.Visible("Circle-ToJigyoNendoEra-H", True)
            report.Visible("Circle-ToJigyoNendoEra-R", False)
        Else
            report.Visible("Circle-ToJigyoNendoEra-H", False)
            report.Visible("Circle-ToJigyoNendoEra-R", True)
        End If
        ' <<<<<<<<<<<<<<<<<================================================================
        report.Text("ToJigyoNendoY", HtsReportCommon.CreateDateStringYmdWakuAri(komonsaki.ToJigyoNendo, "y"))    '20170620 H29改正
        report.Text("ToJigyoNendoM", HtsReportCommon.CreateDateStringYmd(komonsaki.ToJigyoNendo, "m"))
        report.Text("ToJigyoNendoD", HtsReportCommon.CreateDateStringYmd(komonsaki.ToJigyoNendo, "d"))
        komonsaki = Nothing

        ' 当初提出
        If (tekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0).TeishutsuKbn = "1") Then
            saiteishutsu = False
        End If
        report.Visible("Toshoteishutsu", saiteishutsu)

        ' The flag must be reset here. Without it, a "1" value would carry over and also hide the
        ' Saiteishutsu mark.
        saiteishutsu = True
        ' 再提出
        If (tekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0).TeishutsuKbn = "0") Then
            saiteishutsu = False
        End If
        report.Visible("Saiteishutsu", saiteishutsu)

        'D11_1	address1
        'D11_2	address2
        Address1 = ""
        Address2 = ""

        If b010Info.M_HtsB010Common(0).NozeichiAddressKbn = False Then
            Address1 = komonsakiInfo.M_CmmKomonsakiInfo(0).Address1()
            Address2 = komonsakiInfo.M_CmmKomonsakiInfo(0).Address2()
        Else
            Address1 = b010Info.M_HtsB010Common(0).NozeichiAddress1()
            Address2 = b010Info.M_HtsB010Common(0).NozeichiAddress2()
        End If

        report.Text("NozeichiAddress1", Address1)
        report.Text("NozeichiAddress2", Address2)

        'D12_1	TelNo
        outText = ""
        If b010Info.M_HtsB010Common(0).TelKbn = False Then
            outText = komonsakiInfo.M_CmmKomonsakiInfo(0).Tel1()
        Else
            outText = b010Info.M_HtsB010Common(0).Tel()
        End If

        ' The phone number is printed only when it splits into exactly three hyphen-separated
        ' parts. For example, "12-345-6789" fills Tel1="12", Tel2="345", Tel3="6789". A number
        ' with no hyphens, or with more parts, leaves all three boxes blank.
        Dim tels() As String = outText.Split("-"c)

        If Not IsNothing(tels) Then
            If tels.Length = 3 Then
                report.Text("Tel1", tels(0))
                report.Text("Tel2", tels(1))
                report.Text("Tel3", tels(2))
            End If
        End If

        'D14_1	HojinFurigana
        outText = ""
        If b010Info.M_HtsB010Common(0).HojinFuriganaKbn = False Then
            outText = komonsakiInfo.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana()
        Else
            outText = b010Info.M_HtsB010Common(0).HojinFurigana()
        End If
        report.Text("HojinFurigana", outText)

        'D15 HojinNmae
        outText = ""
        If b010Info.M_HtsB010Common(0).HojinNameKbn = False Then
            outText = komonsakiInfo.M_CmmKomonsakiInfo(0).KomonsakiName()
        Else
            outText = b010Info.M_HtsB010Common(0).HojinName
        End If
        report.Text("HojinName", outText)

        ' 法人番号（2016/01/25のバージョン。2015/05/14のバージョンはレイアウト上同じマスを使用）
        If #1/1/2016# <= MyBase.UserContext.Komonsaki.FromJigyoNendo Then
            report.Text("HojinNumber", komonsakiInfo.M_CmmKomonsakiInfo(0).HojinNumber)
        End If

        'D16_1	Shihonkin
        outText = Strings.RSetFormat(komonsakiInfo.M_CmmKomonsakiInfo(0).Shihonkin, "############0", 13)
        report.Text("Shihonkin", outText)

        '所得額
        outText = Strings.RSetFormat(b01Info.M_HtsB01(0).ShotokuGaku, "###########0", 12)
        report.Text("ShotokuGaku", outText)

        '整理番号
        report.Text("SeiriCode", komonsakiInfo.M_CmmKomonsakiInfo(0).SeiriCode())

        '総枚数
        report.Text("Somaisu", Strings.RSetFormat(maxPage, "00", 2))
        '枚数
        report.Text("Maisu", Strings.RSetFormat(currentPage, "00", 2))

        '事業
        jigyoshumokuName = String.Empty ' 初期化
        ' 事業 = 「1」の場合は適用額明細書、 「0」の場合は別表一（一）マスタの事業項目から取得
        If tekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0).JigyoshumokuKbn = True Then
            jigyoshumokuName = tekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0).Jigyoshumoku
        Else
            jigyoshumokuName = komonsakiInfo.M_CmmKomonsakiInfo(0).JigyoShumoku
        End If
        report.Text("JigyoShumokuName", jigyoshumokuName)

        '業種番号
        If Not tekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0).IsGyoshuNumberNull Then
            report.Text("GyoshuNumber", Strings.RSetFormat(tekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0).GyoshuNumber, "00", 2))
        End If

        wkLoop = ""
        ' Prints at most NormalDetailCount rows. Row fields are named with a two-digit suffix such
        ' as "(01)" through "(20)".
        For wkIndex = 1 To NormalDetailCount

            ' When there are no detail rows, the page keeps only its header; GetMaxPage still
            ' counts this as one page.
            If tekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count = 0 Then
                Exit For
            End If

            wkLoop = Strings.RSetFormat(wkIndex, "00", 2)

            ' outRowIndex is a position across all pages. On page 2 in this layout, slot (01)
            ' holds row 20.
            With tekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(outRowIndex)
                '適用条項
                report.Text(String.Format("TekiyojokoJoMae({0})", wkLoop), .TekiyojokoJoMae)
                report.Text(String.Format("TekiyojokoJo({0})", wkLoop), .TekiyojokoJo)
                report.Text(String.Format("TekiyojokoJoKo({0})", wkLoop), .TekiyojokoJoKo)
                report.Text(String.Format("TekiyojokoKo({0})", wkLoop), .TekiyoJokoKo)
                report.Text(String.Format("TekiyojokoGo({0})", wkLoop), .TekiyojokoGo)
                report.Text(String.Format("TekiyojokoGoIko({0})", wkLoop), .TekiyojokoGoIko)

                '区分
                If Not .IsKubunNumberNull Then
                    ' The category number is skipped when it is null or equals "00000". Otherwise
                    ' trailing spaces are trimmed and it is zero-padded to five characters, so
                    ' "123  " becomes "00123".
                    If .KubunNumber <> "00000" Then
                        report.Text(String.Format("KubunNumber({0})", wkLoop), .KubunNumber.TrimEnd.PadLeft(5, "0"c))
                    End If
                End If
                '適用額（当期分）
                report.Text(String.Format("Tekiyogaku({0})", wkLoop), Strings.RSetFormat(.Tekiyogaku, "##########0", 12))
            End With

            ' The loop stops on the last row without advancing the cursor. After a full page it
            ' advances past the page's last row: 20 rows on page 1 leave outRowIndex at 20.
            If outRowIndex = tekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1 Then
                Exit For
            End If
            outRowIndex += 1

        Next

        ' The fixed electronic-filing year label is printed only on e-Tax output.
        If ReportCommonInfo.Instance.Etax Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

        ' The increment takes effect on the next page's Maisu field.
        currentPage += 1


    End Sub

    ''' <summary>
    ''' 編集処理(原本)
    ''' </summary>
    ''' <param name="report">帳票編集エンジン情報</param>
    ''' <param name="info">出力指示情報</param>
    ''' <remarks></remarks>
    Private Sub OriginalEditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Fills one original-layout page: the fiscal period, client name, submission marks and
        ' business type, then up to OriginalDetailCount numbered rows starting at outRowIndex.
        Dim tekiyogakuMeisaiKyotsuData As New HtsTekiyogakuMeisaiKyotsuData
        Dim tekiyogakuMeisaiMeisaiData As New HtsTekiyogakuMeisaiMeisaiData
        Dim komonsakiInfo As New CmmKomonsakiInfoData()         '顧問先情報
        Dim wkLoop As String
        Dim sTekiyoJoko As String
        Dim teishutsuYoshiki As Boolean         ' 提出様式チェックボックスフラグ
        Dim wkIndex As Integer  ' ループ用汎用カウンタ
        Dim jigyoshumokuName As String

        teishutsuYoshiki = True 'フォーム選択フラグ
        sTekiyoJoko = ""

        ' データセットより各テーブルデータ取得（データセット連結）
        tekiyogakuMeisaiKyotsuData.Merge(info.Data.Tables("M_HtsTekiyogakuMeisaiKyotsu"))
        ' As in the normal layout, rows come from the member list built by GetMaxPage. In this
        ' mode that list is not grouped, and zero amounts are kept only when isZeroMeisaiOutputKbn
        ' is set.
        tekiyogakuMeisaiMeisaiData.Merge(tekiyogakuListMeisai.Tables("M_HtsTekiyogakuMeisaiMeisai"))
        komonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

        '事業年度
        With UserContext.Komonsaki
            ' Dates use CreateDateString with both flags False, as a single field each, unlike the
            ' split era/year/month/day fields of the normal layout.
            report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(.FromJigyoNendo, False, False))
            report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(.ToJigyoNendo, False, False))
            report.Text("KomonsakiName", .Name)
        End With

        With tekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0)
            ' 当初提出
            If (.TeishutsuKbn = "1") Then
                teishutsuYoshiki = False
            End If
            report.Visible("Toshoteishutsu", teishutsuYoshiki)

            teishutsuYoshiki = True
            ' 再提出
            If (.TeishutsuKbn = "0") Then
                teishutsuYoshiki = False
            End If
            report.Visible("Saiteishutsu", teishutsuYoshiki)

            ' 業種番号
            If Not .IsGyoshuNumberNull Then
                report.Text("GyoshuNumber", Strings.RSetFormat(.GyoshuNumber, "00", 2))
            End If

            '事業
            jigyoshumokuName = String.Empty ' 初期化
            ' 事業 = 「1」の場合は適用額明細書、 「0」の場合は別表一（一）マスタの事業項目から取得
            If .JigyoshumokuKbn = True Then
                jigyoshumokuName = .Jigyoshumoku
            Else
                jigyoshumokuName = komonsakiInfo.M_CmmKomonsakiInfo(0).JigyoShumoku
            End If

            report.Text("JigyoShumokuName", jigyoshumokuName)
        End With

        wkLoop = ""
        '明細番号
        SetMeisaiNumber(outRowIndex + 1, report)

        '二段目以降
        '区分/別表の項目は、当期分適用額の金額が0円のものを含まない。
        For wkIndex = 1 To OriginalDetailCount

            If tekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count = 0 Then
                Exit For
            End If

            wkLoop = Strings.RSetFormat(wkIndex, "00", 2)
            With tekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(outRowIndex)
                '資産・物品名
                report.Text(String.Format("SochihoName({0})", wkLoop), .SochihoName)
                '適用条項
                sTekiyoJoko = EditTekiyoJoko(tekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai(outRowIndex))
                report.Text(String.Format("Tekiyojoko({0})", wkLoop), sTekiyoJoko)
                '区分
                If Not .IsKubunNumberNull Then
                    If .KubunNumber <> "00000" Then
                        report.Text(String.Format("KubunNumber({0})", wkLoop), .KubunNumber.TrimEnd.PadLeft(5, "0"c))
                    End If
                End If
                '適用額（当期分）
                report.Text(String.Format("Tekiyogaku({0})", wkLoop), Strings.RSetFormat(.Tekiyogaku, "##,###,###,##0", 14))
                '別表番号
                report.Text(String.Format("BeppyoName({0})", wkLoop), .BeppyoName)
                'KobanName
                If Not .BeppyoNumber.Equals("") OrElse Not .KobanName.Equals("") Then
                    report.Text(String.Format("BeppyoNumber({0})", wkLoop), String.Format(BeppyoNumberFormat, .BeppyoNumber, .KobanName))
                End If
            End With
            If outRowIndex = tekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count - 1 Then
                Exit For
            End If
            outRowIndex += 1
        Next

        currentPage += 1
        komonsakiInfo = Nothing

    End Sub


#End Region

#Region "適用額情報の階層化、各項目そのままのリストデータ取得"

    ''' <summary>
    ''' 出力対象の最大ページ数を取得
    ''' </summary>
    ''' <returns>出力ページ数</returns>
    ''' <remarks>出力行数　÷　１ページ行数　を端数切り上げした枚数（出力対象がなくても１枚）</remarks>
    Private Function GetMaxPage(ByVal data As DataSet, ByVal isOriginal As Boolean) As Integer
        ' Fills tekiyogakuListMeisai with the rows for the chosen mode, sorted by MeisaiID, then
        ' returns the page count. Both editors depend on this list having been filled before any
        ' page is edited.
        Dim maxPage As Integer = 0
        Dim maxDetails As Integer = NormalDetailCount
        If isOriginal Then
            If Not isZeroMeisaiOutputKbn Then
                ' Original mode takes the raw rows and drops zero amounts unless the zero-output
                ' flag is set.
                tekiyogakuListMeisai.Merge(data.Tables("M_HtsTekiyogakuMeisaiMeisai").Select("Tekiyogaku <> 0", "MeisaiID"))
            Else
                tekiyogakuListMeisai.Merge(data.Tables("M_HtsTekiyogakuMeisaiMeisai").Select(String.Empty, "MeisaiID"))
            End If
        Else
            '類似項目積上データ抽出
            tekiyogakuListMeisai.Merge(GetNormalMeisaiData(data).Tables("M_HtsTekiyogakuMeisaiMeisai").Select("Tekiyogaku <> 0", "MeisaiID"))
        End If

        ' An empty list still produces one page, so the header is always printed.
        If (tekiyogakuListMeisai.M_HtsTekiyogakuMeisaiMeisai.Count = 0) Then
            maxPage = maxPage + 1        '出力対象がなくても１枚は出力
        Else
            If isOriginal Then maxDetails = OriginalDetailCount
            '必要枚数をカウントする（出力行数　÷　１ページ行数　＝　(端数切り上げの)出力枚数 のため。）
            maxPage = Convert.ToInt32(Math.RoundUp(CDec(tekiyogakuListMeisai.M_HtsTekiyogakuMeisaiMeisai.Count / maxDetails), 0))
        End If

        Return maxPage

    End Function

    ''' <summary>
    ''' 適用条項を「第？条？項？号」のフォーマットに変換する
    ''' </summary>
    ''' <param name="rowData">適用額明細行</param>
    ''' <returns>「第？条？項？号」に変換した値</returns>
    ''' <remarks></remarks>
    Private Function EditTekiyoJoko(ByVal rowData As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow) As String

        ' Builds the article reference as prefix + "第{Jo}条{JoKo}" + optional "第{Ko}項" + KoGo +
        ' optional "第{Go}号" + suffix. For example, Jo "42", JoKo "の4", Ko "1", Go "2" and empty
        ' other parts give "第42条の4第1項第2号".
        Dim rtrnVal As String = ""
        Dim value1 As String
        Dim value2 As String
        Dim value3 As String
        Dim value4 As String
        Dim value5 As String

        With rowData
            '条_項_項子１_項子２から
            '値初期化
            value1 = ""

            ' 第{0}条{1}
            value1 = .TekiyojokoJoMae & String.Format(FormatA, .TekiyojokoJo, .TekiyojokoJoKo)

            value2 = ""
            If Not .TekiyoJokoKo.Equals("") Then
                ' 第{0}項
                value2 = String.Format(FormatB, .TekiyoJokoKo)
            End If

            ' The sub-paragraph and the suffix after the item are appended as stored, with no
            ' added wording.
            value3 = .TekiyoJokoKoGo

            '号_号子
            value4 = ""
            If Not .TekiyojokoGo.Equals("") Then
                ' 第{0}号
                value4 = String.Format(FormatD, .TekiyojokoGo)
            End If
            value5 = .TekiyojokoGoIko

            '{0}{1}{2}{3}{4}
            rtrnVal = String.Format(TekiyoJokoFormat, value1, value2, value3, value4, value5)

        End With

        Return rtrnVal

    End Function

    ''' <summary>
    ''' 明細番号の編集
    ''' </summary>
    ''' <param name="startRowIndex"></param>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub SetMeisaiNumber(ByVal startRowIndex As Integer, ByVal report As EngineBase)

        ' Writes consecutive row numbers into all OriginalDetailCount number fields, starting from
        ' startRowIndex. Each number is formatted "##" to width 2.
        Dim number As String = ""
        For tmpRowCount As Integer = 1 To OriginalDetailCount
            number = Strings.RSetFormat(tmpRowCount, "00", 2)
            report.Text(String.Format("MeisaiNumber({0})", number), Strings.RSetFormat(startRowIndex, "##", 2))
            startRowIndex += 1
        Next

    End Sub

#End Region

#Region "C-H2040-010-024"

    ''' <summary>
    ''' C-H2040-010-024 : 適用額明細データが1枚の帳票の記載内容に収まらないときの作成方法
    ''' 総括表 各明細行が前半に入れる項目と後半に入れる項目との類似項目をそれぞれ積み上げる。
    ''' </summary>
    ''' <param name="data"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNormalMeisaiData(ByVal data As DataSet) As HtsTekiyogakuMeisaiMeisaiData

        ' Groups the nonzero detail rows by category number plus all six article-reference fields.
        ' It produces one row per distinct combination, carrying the summed amount, and renumbers
        ' MeisaiID from 1 in order of first appearance.
        Dim menge_keika As New HtsTekiyogakuMeisaiMeisaiData
        Dim row As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow = Nothing
        Dim newMeisaiData As New HtsTekiyogakuMeisaiMeisaiData()
        Dim sbjoin As New StringBuilder
        Dim filter As String
        Dim max As Integer = 0
        Dim newMeisaiId As Integer = 1
        Dim tekiyoGaku As Decimal = 0

        ' Source rows are taken in MeisaiID order with zero amounts removed, so each group's first
        ' row decides its position and copied fields.
        menge_keika.Merge(data.Tables("M_HtsTekiyogakuMeisaiMeisai").Select("Tekiyogaku <> 0", "MeisaiID"))
        max = menge_keika.M_HtsTekiyogakuMeisaiMeisai.Count - 1

        For index As Integer = 0 To max

            With menge_keika.M_HtsTekiyogakuMeisaiMeisai(index)
                ' The filter builder is cleared for each source row, so every filter describes
                ' only the current row's key.
                If sbjoin.Length > 0 Then sbjoin.Remove(0, sbjoin.Length)

                ' ISNULL(...,'') makes a null field match an empty value when looking for an
                ' existing group in newMeisaiData.
                sbjoin.Append(String.Format(" ISNULL(KubunNumber,'') = '{0}'", .KubunNumber))
                sbjoin.Append(String.Format(" AND ISNULL(TekiyojokoJoMae,'') = '{0}'", .TekiyojokoJoMae))
                sbjoin.Append(String.Format(" AND ISNULL(TekiyojokoJo,'') = '{0}'", .TekiyojokoJo))
                sbjoin.Append(String.Format(" AND ISNULL(TekiyojokoJoKo,'') = '{0}'", .TekiyojokoJoKo))
                sbjoin.Append(String.Format(" AND ISNULL(TekiyoJokoKo,'') = '{0}'", .TekiyoJokoKo))
                sbjoin.Append(String.Format(" AND ISNULL(TekiyoJokoKoGo,'') = '{0}'", .TekiyoJokoKoGo))
                sbjoin.Append(String.Format(" AND ISNULL(TekiyojokoGo,'') = '{0}'", .TekiyojokoGo))
                sbjoin.Append(String.Format(" AND ISNULL(TekiyojokoGoIko,'') = '{0}'", .TekiyojokoGoIko))
                filter = sbjoin.ToString()

                ' A row whose key already exists in newMeisaiData was added to an earlier group's
                ' total, so it is skipped here.
                If newMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Select(filter).Length = 0 Then

                    ' Starts the group total with this row's amount and adds every later row whose
                    ' eight key fields are equal. For example, rows A=100, B=50, A=30 give A=130
                    ' (MeisaiID 1) and B=50 (MeisaiID 2).
                    tekiyoGaku = .Tekiyogaku

                    For i As Integer = index + 1 To max

                        If .KubunNumber = menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).KubunNumber AndAlso
                           .TekiyojokoJoMae = menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).TekiyojokoJoMae AndAlso
                           .TekiyojokoJo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).TekiyojokoJo AndAlso
                           .TekiyojokoJoKo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).TekiyojokoJoKo AndAlso
                           .TekiyoJokoKo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).TekiyoJokoKo AndAlso
                           .TekiyoJokoKoGo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).TekiyoJokoKoGo AndAlso
                           .TekiyojokoGo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).TekiyojokoGo AndAlso
                           .TekiyojokoGoIko = menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).TekiyojokoGoIko Then

                            tekiyoGaku += menge_keika.M_HtsTekiyogakuMeisaiMeisai(i).Tekiyogaku

                        End If

                    Next

                    ' The grouped row copies the IDs and key fields of the group's first source
                    ' row. Each nullable field keeps its null state.
                    row = newMeisaiData.M_HtsTekiyogakuMeisaiMeisai.NewM_HtsTekiyogakuMeisaiMeisaiRow()

                    With row
                        .JimushoID = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).JimushoID
                        .NaibuID = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).NaibuID
                        .MeisaiID = newMeisaiId

                        If menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).IsKubunNumberNull Then
                            .SetKubunNumberNull()
                        Else
                            .KubunNumber = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).KubunNumber
                        End If

                        If menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).IsTekiyojokoJoMaeNull Then
                            .SetTekiyojokoJoMaeNull()
                        Else
                            .TekiyojokoJoMae = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).TekiyojokoJoMae
                        End If

                        If menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).IsTekiyojokoJoNull Then
                            .SetTekiyojokoJoNull()
                        Else
                            .TekiyojokoJo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).TekiyojokoJo
                        End If

                        If menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).IsTekiyojokoJoKoNull Then
                            .SetTekiyojokoJoKoNull()
                        Else
                            .TekiyojokoJoKo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).TekiyojokoJoKo
                        End If

                        If menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).IsTekiyoJokoKoNull Then
                            .SetTekiyoJokoKoNull()
                        Else
                            .TekiyoJokoKo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).TekiyoJokoKo
                        End If

                        If menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).IsTekiyoJokoKoGoNull Then
                            .SetTekiyoJokoKoGoNull()
                        Else
                            .TekiyoJokoKoGo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).TekiyoJokoKoGo
                        End If

                        If menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).IsTekiyojokoGoNull Then
                            .SetTekiyojokoGoNull()
                        Else
                            .TekiyojokoGo = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).TekiyojokoGo
                        End If

                        If menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).IsTekiyojokoGoIkoNull Then
                            .SetTekiyojokoGoIkoNull()
                        Else
                            .TekiyojokoGoIko = menge_keika.M_HtsTekiyogakuMeisaiMeisai(index).TekiyojokoGoIko
                        End If

                        ' The summed total can be zero if amounts cancel out. GetMaxPage then
                        ' removes such groups with its nonzero filter.
                        .Tekiyogaku = tekiyoGaku

                    End With

                    newMeisaiData.M_HtsTekiyogakuMeisaiMeisai.AddM_HtsTekiyogakuMeisaiMeisaiRow(row)

                    ' MeisaiID is only incremented when a new group is added, so the IDs stay
                    ' consecutive.
                    newMeisaiId += 1

                End If
            End With

        Next

        Return newMeisaiData

    End Function

#End Region

End Class
#End Region
End Namespace
