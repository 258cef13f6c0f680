' Fills the pages of a disaster-related refund certification request form from the dataset carried
' by OutputInfoItem. OutputEdit looks at the first two rows of the M_HtsSaigaiKampuSeikyu table
' and decides which of them become pages. For each chosen row it opens a form layout, sets layers
' and positions, calls EditDataSet with that row's index, and then closes the form. EditDataSet
' copies the tables into typed datasets and takes company-level values from row 0 of the common
' tables and per-page values from the given row. It writes texts and circle visibility to the form
' that is open at that moment, so the form must be open when EditDataSet runs, and each page is
' closed before the next one opens.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Namespace Pap05.Hts.Report2025
''' <summary>
'''   災害減免法関係寄附金控除額の証明申請書_編集クラス
''' </summary>
''' <remarks></remarks>
Public Class HtsSaigaiKampuSeikyuEdit
    Inherits EditBase

#Region "定数"
    'テーブル定数
    Private Const TableNameHonhyo As String = "M_HtsSaigaiKampuSeikyu"

    'レイヤー情報
    Private Const Layer As String = "A,B,C"
#End Region

#Region "編集処理"
    ''' <summary>
    ''' 内容編集処理
    ''' </summary>
    ''' <param name="report">Reportインスタンス</param>
    ''' <param name="info">OutputInfoItem</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        '内包データの表示数
        Dim datalength As Integer = 2
        ' Index of the row that the next page reads. It advances on every pass, whether the row
        ' was printed or skipped, so the two passes walk rows 0 and 1 in order.
        Dim FilteringDataIndex As Integer = 0 '内包データを抽出した後の行Index
        ' Set when at least one of the first two rows has a positive KampuKingaku. It switches the
        ' second loop from printing every row to printing only rows with a positive amount.
        Dim requiredFlg As Boolean = False  '必須入力項目フラグ
        Dim intData As Integer '内包データのLoop用Index

        '内包データとして印刷すべき帳票が存在する場合は印刷
        For intData = 0 To datalength - 1
            ' Reads rows 0 and 1 unconditionally, so the table must hold at least two rows or this
            ' indexing throws. Each value goes through NullReplace.NDec before it is compared with
            ' zero.
            If NullReplace.NDec(info.Data.Tables(TableNameHonhyo).Rows(intData)("KampuKingaku")) > 0 Then
                requiredFlg = True
            End If
        Next intData

        ' Worked cases: amounts {0, 500} set the flag, so pass one skips row 0 and pass two prints
        ' row 1, giving one page. Amounts {300, 500} print both rows. Amounts {0, 0} leave the
        ' flag False, so both rows are printed even though neither has an amount.
        For intIndex As Integer = 1 To datalength
            '印刷すべき対象データ取得のため、FilteringDataIndexの値も加算している。
            If requiredFlg AndAlso NullReplace.NDec(info.Data.Tables(TableNameHonhyo).Rows(FilteringDataIndex)("KampuKingaku")) <= 0 Then
                ' Skipping still consumes the row, so the next pass looks at the following row
                ' instead of retrying this one.
                FilteringDataIndex += 1     '印刷すべき行がない場合も次の行データに備えて加算
            Else
                ' The layout depends on where the client's fiscal year starts. A start on or
                ' before the fixed date in the comparison opens CorHtsSaigaiKampuSeikyu, and a
                ' later start opens CorHtsSaigaiKampuSeikyu2. The condition does not depend on the
                ' row, so both pages of one run use the same layout.
                If MyBase.UserContext.Komonsaki.FromJigyoNendo <= DateValue("2022/03/31") Then
                    report.FormOpen("CorHtsSaigaiKampuSeikyu", False)
                Else
                    report.FormOpen("CorHtsSaigaiKampuSeikyu2", False)
                End If

                ' The form is opened before Try, so Finally closes the form this pass opened even
                ' when layer setup, positioning or data setting throws. The exception still
                ' propagates out of OutputEdit.
                Try
                    ' Turns on the layers listed in the Layer constant (A, B and C) before
                    ' anything is positioned or written.
                    report.LayerSet(Layer)

                    ' Position setup runs on the newly opened form before any value is written to
                    ' it.
                    PositionSetting(report, info)

                    ' Passes the current row index, which EditDataSet uses as gyouBan for every
                    ' per-page field. The company and common tables are read at row 0 regardless
                    ' of this index.
                    EditDataSet(report, info, FilteringDataIndex)

                    ' Reached only when EditDataSet returns normally. An exception skips this
                    ' increment, but it also leaves the loop.
                    FilteringDataIndex += 1 '次の行へ
                Finally
                    ' Pairs with the FormOpen of this pass. A row skipped in the branch above
                    ' never opens or closes a form.
                    report.FormClose()
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' 帳票に値を設定
    ''' </summary>
    ''' <param name="report">Reportインスタンス</param>
    ''' <param name="info">OutputInfoItem</param>
    ''' <remarks>帳票への入力を行う</remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, _
                            ByVal info As OutputInfoItem, _
                            ByVal gyouBan As Integer)
        '戻り値を設定する変数の定義
        '会社情報データ
        Dim cmmKomonsakiInfo As New CmmKomonsakiInfoData
        ' Holds the values entered in the HTS input. Each field pair below checks a ...Kbn flag on
        ' row 0 of this table: True prints this dataset's value, and False prints the company
        ' master value from cmmKomonsakiInfo.
        Dim htsB010CommonData As New HtsB010CommonData

        'データセットキャスト用のデータセットを生成
        Dim htsSaigaiKampuSeikyu As HtsSaigaiKampuSeikyuData = New HtsSaigaiKampuSeikyuData
        ' Transfer destination details come from row 0 of this common table and are the same on
        ' both pages, unlike the values read at gyouBan.
        Dim htsSaigaiKampuSeikyuCommon As HtsSaigaiKampuSeikyuCommonData = New HtsSaigaiKampuSeikyuCommonData
        '基本情報
        Dim htsBasicInfo As New HtsBasicInfoData
        '設定クラス共通データ(HtsReportDataHolderData)を取得
        Dim htsReportDataHolderData As New HtsReportDataHolderData

        '住所
        Dim JyuShoBunkatsu() As String = {"", "", "", ""}
        ' Receives the hyphen-split phone number before it is copied into the four-slot
        ' JyuShoBunkatsu array.
        Dim tmpJyuShoBunkatsu() As String     '変換用JyuShoBunkatsu
        Dim bun As Integer
        '＝＝＝＞追加 20201203
        Dim saigaiKessonKiServerName As String          ' 変換用 期限日の元号
        Dim kampuJigyoNendoFromServerName As String     ' 変換用 事業年度(自)の元号
        Dim kampuJigyoNendoToServerName As String       ' 変換用 事業年度(至)の元号
        Dim saigaiDateServerName As String              ' 変換用 災害日の元号
        Dim shinkokushoDateServerName As String         ' 変換用 申告書提出日の元号

        '印刷項目設定データ
        Dim printItemSettingResult As PrintItemSettingResultData
        '印刷項目設定API
        Dim printItemSettingLogic As New FwkPrintItemSettingLogicGW
        ' Single-entry list naming this form. It is the key under which GetPrintItemSetting
        ' returns which optional items may be printed.
        Dim printItemList As New ArrayList

        '事務所名
        Dim name As String

        '該当行の初期
        Dim KampuKingaku As Boolean = True
        '該当行の初期
        Dim KamenAite As Boolean = True

        'キャスト
        cmmKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        ' Merge pulls each named table of info.Data into its typed dataset. Every read below goes
        ' through these typed copies rather than through info.Data directly.
        htsB010CommonData.Merge(info.Data.Tables("M_HtsB010Common"))
        htsSaigaiKampuSeikyu.Merge(info.Data.Tables(TableNameHonhyo))
        htsSaigaiKampuSeikyuCommon.Merge(info.Data.Tables("M_HtsSaigaiKampuSeikyuCommon"))
        htsBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))

        '設定画面で選択された情報を取得
        If Not IsNothing(info.Customize) Then
            ' When no customize data is supplied, the freshly created HtsReportDataHolderData is
            ' kept. The submission date, era and PrintKbn read later then come from that
            ' instance's initial values.
            htsReportDataHolderData = CType(info.Customize, HtsReportDataHolderData)
        End If
        '「納税義務者の表示」チェックボックス追加対応 20180522 ここから

        '印刷項目情報のリストを作成し、印刷項目設定処理の引数に設定
        printItemList.Add("HtsSaigaiKampuSeikyu")

        '印刷項目設定処理を実行し、印刷可否を取得
        printItemSettingResult = printItemSettingLogic.GetPrintItemSetting(MyBase.UserContext, printItemList)
        '「納税義務者の表示」チェックボックス追加対応 20180522 ここまで
        '整理番号
        report.Text("SeiriNumber", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).SeiriCode)
        '提出日(和暦)
        ' Ver.50: 提出日の年号を取得
        Dim teishutsubi_era As String
        ' A non-empty TeishutsuEra chosen on the settings screen is used as is. An empty or null
        ' one falls back to HtsReportCommon.GetDefaultTeishutsuEra.
        teishutsubi_era = If(Not String.IsNullOrEmpty(htsReportDataHolderData.TeishutsuEra),
                             htsReportDataHolderData.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())
        report.Text("TeishutsuDateEra", teishutsubi_era)

        '提出日(年)
        report.Text("TeishutsuDateYear", If(htsReportDataHolderData.TeishutsuYear = 1, "元", _
                    HtsReportCommon.NRSetFormat(htsReportDataHolderData.TeishutsuYear, _
                                                "##", 2, False)))
        '提出日(月)
        report.Text("TeishutsuDateMonth", Jalnorex.Pap05.Framework.Library.Strings.RSetFormat(htsReportDataHolderData.TeishutsuMonth, "##", 2))
        '提出日(日)
        report.Text("TeishutsuDateDay", Jalnorex.Pap05.Framework.Library.Strings.RSetFormat(htsReportDataHolderData.TeishutsuDay, "##", 2))

        '税務署名
        If htsB010CommonData.M_HtsB010Common(0).ZeimushoNameKbn = False Then
            ' ZeimushoNameKbn False prints the submission tax office from the company master, and
            ' True prints the name typed into the HTS input table. The same False/True pattern
            ' repeats for every company and representative field below.
            report.Text("ZeimushoName", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).TeishutsusakiZeimushoName)    '会社名を印字
        Else
            report.Text("ZeimushoName", htsB010CommonData.M_HtsB010Common(0).ZeimushoName)    'HTS入力情報入力項目を印字
        End If
        '法人名（フリガナ）
        If htsB010CommonData.M_HtsB010Common(0).HojinFuriganaKbn = False Then
            report.Text("KomonsakiNameKana", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana)    '会社名を印字
        Else
            report.Text("KomonsakiNameKana", htsB010CommonData.M_HtsB010Common(0).HojinFurigana)    'HTS入力情報入力項目を印字
        End If
        '法人名
        If htsB010CommonData.M_HtsB010Common(0).HojinNameKbn = False Then
            report.Text("KomonsakiName", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).KomonsakiName)    '会社名を印字
        Else
            report.Text("KomonsakiName", htsB010CommonData.M_HtsB010Common(0).HojinName)    'HTS入力情報入力項目を印字
        End If

        '法人番号
        report.Text("HojinNumber", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinNumber)    '共通テーブル優先

        '郵便番号
        If htsB010CommonData.M_HtsB010Common(0).NozeichiZipCodeKbn = False Then
            report.Text("NozeichiZipCode", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).ZipCode)
        Else
            report.Text("NozeichiZipCode", htsB010CommonData.M_HtsB010Common(0).NozeichiZipCode)
        End If
        '住所
        If htsB010CommonData.M_HtsB010Common(0).NozeichiAddressKbn = False Then
            ' Both address parts follow the single NozeichiAddressKbn flag, so part 1 and part 2
            ' always come from the same source and are never mixed.
            report.Text("NozeichiAddress1", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Address1)
            report.Text("NozeichiAddress2", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Address2)
        Else
            report.Text("NozeichiAddress1", htsB010CommonData.M_HtsB010Common(0).NozeichiAddress1)
            report.Text("NozeichiAddress2", htsB010CommonData.M_HtsB010Common(0).NozeichiAddress2)
        End If

        '電話番号
        If htsB010CommonData.M_HtsB010Common(0).TelKbn = False Then
            ' The phone string is split on hyphens. A number written as three groups joined by two
            ' hyphens yields three parts, and a number without hyphens yields one part.
            tmpJyuShoBunkatsu = cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Tel1.Split("-"c)  'ハイフンで分割
        Else
            tmpJyuShoBunkatsu = htsB010CommonData.M_HtsB010Common(0).Tel.Split("-"c)     'ハイフンで分割
        End If
        ' Exactly four parts replace the array as a whole. Fewer parts are copied into the leading
        ' slots, and the remaining slots keep their empty strings. For a three-part number, slots
        ' 0 to 2 are filled and slot 3 stays empty. An unhyphenated number fills only slot 0 and
        ' prints whole in NozeichiTel1.
        If tmpJyuShoBunkatsu.Length = JyuShoBunkatsu.Length Then
            JyuShoBunkatsu = tmpJyuShoBunkatsu
        Else
            For bun = 0 To tmpJyuShoBunkatsu.Length - 1
                JyuShoBunkatsu(bun) = tmpJyuShoBunkatsu(bun)
            Next bun
        End If

        ' Only the first three parts reach the form; a fourth part, when present, is not printed.
        report.Text("NozeichiTel1", JyuShoBunkatsu(0))
        report.Text("NozeichiTel2", JyuShoBunkatsu(1))
        report.Text("NozeichiTel3", JyuShoBunkatsu(2))

        '代表者氏名のフリガナ
        If htsB010CommonData.M_HtsB010Common(0).DaihyoshaFuriganaKbn = False Then
            report.Text("DaihyoshaNameKana", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).DaihyoshaNameFurigana)    '代表者名（フリガナ）を印字
        Else
            report.Text("DaihyoshaNameKana", htsB010CommonData.M_HtsB010Common(0).DaihyoshaFurigana)    'HTS入力情報入力項目を印字
        End If
        '代表者
        If htsB010CommonData.M_HtsB010Common(0).DaihyoshaKbn = False Then
            report.Text("DaihyoshaName", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).DaihyoshaName)    '代表者名を印字
        Else
            report.Text("DaihyoshaName", htsB010CommonData.M_HtsB010Common(0).Daihyosha)    'HTS入力情報入力項目を印字
        End If

        '代表者郵便番号
        If htsB010CommonData.M_HtsB010Common(0).DaihyoshaZipCodeKbn = False Then
            report.Text("DaihyoshaZipCode", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).DaihyoshaZipCode)    '代表者郵便番号を印字
        Else
            report.Text("DaihyoshaZipCode", htsB010CommonData.M_HtsB010Common(0).DaihyoshaZipCode)    'HTS入力情報入力項目を印字
        End If
        '代表者住所
        If htsB010CommonData.M_HtsB010Common(0).DaihyoshaAddress1Kbn = False Then
            ' The representative's two address parts likewise follow one flag,
            ' DaihyoshaAddress1Kbn, so both come from the same source.
            report.Text("DaihyoshaAddress1", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).DaihyoshaAddress1)    '代表者住所１を印字
            report.Text("DaihyoshaAddress2", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).DaihyoshaAddress2)    '代表者住所２を印字
        Else
            report.Text("DaihyoshaAddress1", htsB010CommonData.M_HtsB010Common(0).DaihyoshaAddress1)    'HTS入力情報入力項目を印字
            report.Text("DaihyoshaAddress2", htsB010CommonData.M_HtsB010Common(0).DaihyoshaAddress2)    'HTS入力情報入力項目を印字
        End If

        '事業種目
        If htsB010CommonData.M_HtsB010Common(0).JigyoShumokuNameKbn = False Then
            report.Text("JigyoShumoku", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoShumoku)    '事業種目を印字
        Else
            report.Text("JigyoShumoku", htsB010CommonData.M_HtsB010Common(0).JigyoShumokuName)    'HTS入力情報入力項目を印字
        End If

        '災害終了した（又は終了の見込みの）事業年度(自)
        report.Text("SaigaiKessonNendoFromGengo", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoFrom, "g"))
        ' Era circle rule used for each circled date on the form: a non-null date before the
        ' cutoff in the comparison shows the -H circle, a date on or after it shows the -R circle,
        ' and a null date hides both. At most one circle of each pair is visible.
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsSaigaiKessonNendoFromNull Then
            Dim SaigaiKessonNendoFrom As DateTime = CDate(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoFrom)
            If SaigaiKessonNendoFrom < DateValue("2019/05/01") Then
                report.Visible("Circle-SaigaiKessonNendoFromEra-H", True)
                report.Visible("Circle-SaigaiKessonNendoFromEra-R", False)
            Else
                report.Visible("Circle-SaigaiKessonNendoFromEra-H", False)
                report.Visible("Circle-SaigaiKessonNendoFromEra-R", True)
            End If
        Else
            report.Visible("Circle-SaigaiKessonNendoFromEra-H", False)
            report.Visible("Circle-SaigaiKessonNendoFromEra-R", False)
        End If

        ' Year, month and day come from CreateDateStringYmd with the "y", "m" and "d" parts and
        ' are written whether or not the date is null. The era text for this date has no
        ' default-era fallback, unlike the dates further down.
        report.Text("SaigaiKessonNendoFromYear", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoFrom, "y"))
        report.Text("SaigaiKessonNendoFromMonth", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoFrom, "m"))
        report.Text("SaigaiKessonNendoFromDay", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoFrom, "d"))

        '災害終了した（又は終了の見込みの）事業年度(至)
        report.Text("SaigaiKessonNendoToGengo", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoTo, "g"))
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsSaigaiKessonNendoToNull Then
            Dim SaigaiKessonNendoTo As DateTime = CDate(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoTo)
            If SaigaiKessonNendoTo < DateValue("2019/05/01") Then
                report.Visible("Circle-SaigaiKessonNendoToEra-H", True)
                report.Visible("Circle-SaigaiKessonNendoToEra-R", False)
            Else
                report.Visible("Circle-SaigaiKessonNendoToEra-H", False)
                report.Visible("Circle-SaigaiKessonNendoToEra-R", True)
            End If
        Else
            report.Visible("Circle-SaigaiKessonNendoToEra-H", False)
            report.Visible("Circle-SaigaiKessonNendoToEra-R", False)
        End If
        ' Same handling as the period start above: the date parts are written regardless of null,
        ' and the era text has no fallback.
        report.Text("SaigaiKessonNendoToYear", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoTo, "y"))
        report.Text("SaigaiKessonNendoToMonth", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoTo, "m"))
        report.Text("SaigaiKessonNendoToDay", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiKessonNendoTo, "d"))

        ' Any ShinkokuKbn other than "2", including an empty value returned by NStr, circles the
        ' first declaration category. Only "2" circles the second.
        If NullReplace.NStr(htsBasicInfo.M_HtsBasicInfo(0).ShinkokuKbn) <> "2" Then
            '申告書区分①損金経理
            report.Visible("Circle-ShinkokushoKbn1", True)  '表示する
            report.Visible("Circle-ShinkokushoKbn2", False) '表示しない
        Else
            '申告書区分②剰余金処分
            report.Visible("Circle-ShinkokushoKbn1", False) '表示しない
            report.Visible("Circle-ShinkokushoKbn2", True)  '表示する
        End If

        '寄附金の支出した事業年度(自)
        '元号
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsKampuJigyoNendoFromNull Then
            ' Unlike the loss-year dates, a null contribution-year start prints the default
            ' submission era instead of the helper's output for a null date.
            kampuJigyoNendoFromServerName = HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoFrom, "g")
        Else
            kampuJigyoNendoFromServerName = HtsReportCommon.GetDefaultTeishutsuEra
        End If
        report.Text("KampuJigyoNendoFromGengo", kampuJigyoNendoFromServerName)
        '＝＝＝＞追加 20201203
        ' 年は電子申告プログラムにコメントアウトされていたのを有効にした
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsKampuJigyoNendoFromNull Then
            Dim KampuJigyoNendoFrom As DateTime = CDate(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoFrom)
            If KampuJigyoNendoFrom < DateValue("2019/05/01") Then
                report.Visible("Circle-KampuJigyoNendoFromEra-H", True)
                report.Visible("Circle-KampuJigyoNendoFromEra-R", False)
            Else
                report.Visible("Circle-KampuJigyoNendoFromEra-H", False)
                report.Visible("Circle-KampuJigyoNendoFromEra-R", True)
            End If
        Else
            report.Visible("Circle-KampuJigyoNendoFromEra-H", False)
            report.Visible("Circle-KampuJigyoNendoFromEra-R", False)
        End If

        ' These parts are requested even when the date is null; what prints in that case is
        ' decided by CreateDateStringYmd.
        report.Text("KampuJigyoNendoFromYear", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoFrom, "y"))
        report.Text("KampuJigyoNendoFromMonth", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoFrom, "m"))
        report.Text("KampuJigyoNendoFromDay", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoFrom, "d"))

        '寄附金の支出した事業年度(至)
        '元号
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsKampuJigyoNendoToNull Then
            ' Same default-era fallback as the start date, applied to the end of the contribution
            ' year.
            kampuJigyoNendoToServerName = HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoTo, "g")
        Else
            kampuJigyoNendoToServerName = HtsReportCommon.GetDefaultTeishutsuEra
        End If
        report.Text("KampuJigyoNendoToGengo", kampuJigyoNendoToServerName)
        '＝＝＝＞追加 20201203
        ' 年は電子申告プログラムにコメントアウトされていたのを有効にした
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsKampuJigyoNendoToNull Then
            Dim KampuJigyoNendoTo As DateTime = CDate(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoTo)
            If KampuJigyoNendoTo < DateValue("2019/05/01") Then
                report.Visible("Circle-KampuJigyoNendoToEra-H", True)
                report.Visible("Circle-KampuJigyoNendoToEra-R", False)
            Else
                report.Visible("Circle-KampuJigyoNendoToEra-H", False)
                report.Visible("Circle-KampuJigyoNendoToEra-R", True)
            End If
        Else
            report.Visible("Circle-KampuJigyoNendoToEra-H", False)
            report.Visible("Circle-KampuJigyoNendoToEra-R", False)
        End If
        report.Text("KampuJigyoNendoToYear", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoTo, "y"))
        report.Text("KampuJigyoNendoToMonth", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoTo, "m"))
        report.Text("KampuJigyoNendoToDay", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NKampuJigyoNendoTo, "d"))

        '寄附金の支出年月日　和暦
        '元号
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsSaigaiDateNull Then
            ' A null SaigaiDate also falls back to the default era for its text, and the circle
            ' block below then hides both of its circles.
            saigaiDateServerName = HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiDate, "g")
        Else
            saigaiDateServerName = HtsReportCommon.GetDefaultTeishutsuEra
        End If
        report.Text("SaigaiDateGengo", saigaiDateServerName)
        '＝＝＝＞追加 20201203
        ' 年は電子申告プログラムにコメントアウトされていたのを有効にした
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsSaigaiDateNull Then
            Dim SaigaiDate As DateTime = CDate(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiDate)
            If SaigaiDate < DateValue("2019/05/01") Then
                report.Visible("Circle-SaigaiDate-H", True)
                report.Visible("Circle-SaigaiDate-R", False)
            Else
                report.Visible("Circle-SaigaiDate-H", False)
                report.Visible("Circle-SaigaiDate-R", True)
            End If
        Else
            report.Visible("Circle-SaigaiDate-H", False)
            report.Visible("Circle-SaigaiDate-R", False)
        End If

        report.Text("SaigaiDateYear", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiDate, "y"))
        report.Text("SaigaiDateMonth", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiDate, "m"))
        report.Text("SaigaiDateDay", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiDate, "d"))

        '災害の発生した年月日及び被害の状況
        report.Text("SaigaiShosai", htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NSaigaiShosai)

        '災害により生じた損失の額
        report.Text("SaigaiKessonKingaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).SaigaiKessonKingaku, "#,###,###,###,###", 17, True))

        '災害により生じた損失の額のうち前２年間繰越額
        report.Text("KurimodoshiSaigaiKessonKingaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).KurimodoshiSaigaiKessonKingaku, "#,###,###,###,###", 17, True))

        '所得金額
        report.Text("ShotokuKingaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).ShotokuKingaku, "#,###,###,###,###", 17, True))

        '既に繰越控除に充てられた金額
        report.Text("KiKurimodoshiKingaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).KiKurimodoshiKingaku, "#,###,###,###,###", 17, True))

        '差引所得金額
        report.Text("SashihikiShotokuKingaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).SashihikiShotokuKingaku, "#,###,###,###,###", 17, True))

        '申告又は更正により確定した法人税額
        report.Text("KakuteiHojinZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).KakuteiHojinZeigaku, "#,###,###,###,###", 17, True))

        '仮装経理の控除法人税額
        report.Text("KasoKeiriKojoZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).KasoKeiriKojoZeigaku, "#,###,###,###,###", 17, True))

        '控除法人税額
        report.Text("KojoZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).KojoZeigaku, "#,###,###,###,###", 17, True))

        ' Formatted by NRSetFormat like the other amounts, with mask "#,###,###,###,###", width 17
        ' and the True flag. The mask is itself 17 characters long and holds up to 13 digits with
        ' separators.
        report.Text("ShitoHitokuZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).ShitoHitokuZeigaku, "#,###,###,###,###", 17, True))

        '土地譲渡税額
        report.Text("TochiJotoZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).TochiJotoZeigaku, "#,###,###,###,###", 17, True))

        'リース取戻税額
        report.Text("LeaseTorimodoshiZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).LeaseTorimodoshiZeigaku, "#,###,###,###,###", 17, True))

        '法人税額
        report.Text("HojinZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).HojinZeigaku, "#,###,###,###,###", 17, True))

        ' Uses the same formatting as the other amounts. All amounts on the form are printed as
        ' stored, and none is computed in this method.
        report.Text("KiKampuZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).KiKampuZeigaku, "#,###,###,###,###", 17, True))

        '差引法人税額
        report.Text("SashihikiHojinZeigaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).SashihikiHojinZeigaku, "#,###,###,###,###", 17, True))

        '還付金額
        report.Text("KampuKingaku", HtsReportCommon.NRSetFormat( _
                    htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).KampuKingaku, "#,###,###,###,###", 17, True))

        '期限日(和暦)
        '元号
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsLimitDateNull Then
            ' The deadline date gets the default-era fallback for its era text. Unlike the other
            ' fallback dates, it has no H/R circle pair set in this method.
            saigaiKessonKiServerName = HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NLimitDate, "g")
        Else
            saigaiKessonKiServerName = HtsReportCommon.GetDefaultTeishutsuEra
        End If
        report.Text("LimitDateGengo", saigaiKessonKiServerName)


        ' The year, month and day of the deadline are requested regardless of the null check
        ' above.
        report.Text("LimitDateYear", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NLimitDate, "y"))
        report.Text("LimitDateMonth", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NLimitDate, "m"))
        report.Text("LimitDateDay", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NLimitDate, "d"))

        '上記申告書の提出年月日(和暦)
        '元号
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsShinkokushoDateNull Then
            ' The declaration submission date follows the same pattern as the contribution dates:
            ' default era when null, then the H/R circles and the date parts.
            shinkokushoDateServerName = HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NShinkokushoDate, "g")
        Else
            shinkokushoDateServerName = HtsReportCommon.GetDefaultTeishutsuEra
        End If
        report.Text("ShinkokushoDateGengo", shinkokushoDateServerName)
        '＝＝＝＞追加 20201203
        ' 年は電子申告プログラムにコメントアウトされていたのを有効にした
        If Not htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).IsShinkokushoDateNull Then
            Dim ShinkokushoDate As DateTime = CDate(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NShinkokushoDate)
            If ShinkokushoDate < DateValue("2019/05/01") Then
                report.Visible("Circle-ShinkokushoDateEra-H", True)
                report.Visible("Circle-ShinkokushoDateEra-R", False)
            Else
                report.Visible("Circle-ShinkokushoDateEra-H", False)
                report.Visible("Circle-ShinkokushoDateEra-R", True)
            End If
        Else
            report.Visible("Circle-ShinkokushoDateEra-H", False)
            report.Visible("Circle-ShinkokushoDateEra-R", False)
        End If

        report.Text("ShinkokushoDateYear", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NShinkokushoDate, "y"))
        report.Text("ShinkokushoDateMonth", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NShinkokushoDate, "m"))
        report.Text("ShinkokushoDateDay", HtsReportCommon.CreateDateStringYmd(htsSaigaiKampuSeikyu.M_HtsSaigaiKampuSeikyu(gyouBan).NShinkokushoDate, "d"))

        ' 振込先 / 銀行名称+支店名称+振込先区分
        If Not htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuBankName.Equals(String.Empty) Then
            ' The first transfer-destination circle is shown when the bank name is non-empty.
            ' Equals is called on the value itself, so this field must hold a string, not Nothing.
            report.Visible("Circle-Kampusaki1", True)
        Else
            report.Visible("Circle-Kampusaki1", False)
        End If
        report.Text("KampuKinyuBankName", htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuBankName)
        ' Codes "1", "2" and "3" circle KampuBank1 to KampuBank3, code "5" circles KampuBank4, and
        ' code "4" circles KampuBank5. Any other value, including empty, hides all five circles.
        Select Case (htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuBankKbn)
            Case "1"
                report.Visible("Circle-KampuBank1", True)
                report.Visible("Circle-KampuBank2", False)
                report.Visible("Circle-KampuBank3", False)
                report.Visible("Circle-KampuBank4", False)
                report.Visible("Circle-KampuBank5", False)
            Case "2"
                report.Visible("Circle-KampuBank1", False)
                report.Visible("Circle-KampuBank2", True)
                report.Visible("Circle-KampuBank3", False)
                report.Visible("Circle-KampuBank4", False)
                report.Visible("Circle-KampuBank5", False)
            Case "3"
                report.Visible("Circle-KampuBank1", False)
                report.Visible("Circle-KampuBank2", False)
                report.Visible("Circle-KampuBank3", True)
                report.Visible("Circle-KampuBank4", False)
                report.Visible("Circle-KampuBank5", False)
            Case "5"
                report.Visible("Circle-KampuBank1", False)
                report.Visible("Circle-KampuBank2", False)
                report.Visible("Circle-KampuBank3", False)
                report.Visible("Circle-KampuBank4", True)
                report.Visible("Circle-KampuBank5", False)
            Case "4"
                report.Visible("Circle-KampuBank1", False)
                report.Visible("Circle-KampuBank2", False)
                report.Visible("Circle-KampuBank3", False)
                report.Visible("Circle-KampuBank4", False)
                report.Visible("Circle-KampuBank5", True)
            Case Else
                report.Visible("Circle-KampuBank1", False)
                report.Visible("Circle-KampuBank2", False)
                report.Visible("Circle-KampuBank3", False)
                report.Visible("Circle-KampuBank4", False)
                report.Visible("Circle-KampuBank5", False)
        End Select
        report.Text("KampuKinyuShitenName", htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuShitenName)
        ' Branch codes "1" to "5" circle KampuHonshiten1 to KampuHonshiten5 in order. Any other
        ' value leaves all five hidden.
        Select Case (htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuShitenKbn)
            Case "1"
                report.Visible("Circle-KampuHonshiten1", True)
                report.Visible("Circle-KampuHonshiten2", False)
                report.Visible("Circle-KampuHonshiten3", False)
                report.Visible("Circle-KampuHonshiten4", False)
                report.Visible("Circle-KampuHonshiten5", False)
            Case "2"
                report.Visible("Circle-KampuHonshiten1", False)
                report.Visible("Circle-KampuHonshiten2", True)
                report.Visible("Circle-KampuHonshiten3", False)
                report.Visible("Circle-KampuHonshiten4", False)
                report.Visible("Circle-KampuHonshiten5", False)
            Case "3"
                report.Visible("Circle-KampuHonshiten1", False)
                report.Visible("Circle-KampuHonshiten2", False)
                report.Visible("Circle-KampuHonshiten3", True)
                report.Visible("Circle-KampuHonshiten4", False)
                report.Visible("Circle-KampuHonshiten5", False)
            Case "4"
                report.Visible("Circle-KampuHonshiten1", False)
                report.Visible("Circle-KampuHonshiten2", False)
                report.Visible("Circle-KampuHonshiten3", False)
                report.Visible("Circle-KampuHonshiten4", True)
                report.Visible("Circle-KampuHonshiten5", False)
            Case "5"
                report.Visible("Circle-KampuHonshiten1", False)
                report.Visible("Circle-KampuHonshiten2", False)
                report.Visible("Circle-KampuHonshiten3", False)
                report.Visible("Circle-KampuHonshiten4", False)
                report.Visible("Circle-KampuHonshiten5", True)
            Case Else
                report.Visible("Circle-KampuHonshiten1", False)
                report.Visible("Circle-KampuHonshiten2", False)
                report.Visible("Circle-KampuHonshiten3", False)
                report.Visible("Circle-KampuHonshiten4", False)
                report.Visible("Circle-KampuHonshiten5", False)
        End Select

        ' Deposit type and account number are printed as stored, whether or not a bank name was
        ' given.
        report.Text("KampuKinyuYokinShurui", htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuYokinShurui)
        report.Text("KampuKinyuKozaNumber", htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuKozaNumber)

        '振込先　ゆうちょ銀行記号+番号
        If Not htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuYuchoSign.Equals(String.Empty) AndAlso _
            Not htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuYuchoNumber.Equals(String.Empty) Then
            ' Shown only when both the postal-savings sign and number are non-empty. If only one
            ' is filled, the circle stays hidden, but that value is still printed below.
            report.Visible("Circle-Kampusaki2", True)
        Else
            report.Visible("Circle-Kampusaki2", False)
        End If
        report.Text("KampuKinyuYuchoSign", htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuYuchoSign)
        report.Text("KampuKinyuYuchoNumber", htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuYuchoNumber)

        '振込先　郵便局名称
        If Not htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuYubinName.Equals(String.Empty) Then
            ' This circle follows the post office name alone. Because each destination circle is
            ' decided on its own, more than one can be visible when several destinations are
            ' filled.
            report.Visible("Circle-Kampusaki3", True)
        Else
            report.Visible("Circle-Kampusaki3", False)
        End If
        report.Text("KampuKinyuYubinName", htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).KampuKinyuYubinName)

        '印刷する場合
        If htsReportDataHolderData.PrintKbn Then
            '関与税理士・事務所名の印刷可否
            If info.ReportSyurui = ReportSyurui.Form_2_kyoyou OrElse _
                info.ReportSyurui = ReportSyurui.Form_3_kyoyou Then
                ' KamenAite receives the KanyoZeirishi setting and KampuKingaku the JimushoName
                ' setting. The Form_2_kyoyou and Form_3_kyoyou report kinds pass False as the last
                ' argument, and other kinds pass True. Without PrintKbn, both flags keep their
                ' initial True, and both names are printed.
                KamenAite = printItemSettingResult.PrintUmu("HtsSaigaiKampuSeikyuEdit", "KanyoZeirishi", False)
                KampuKingaku = printItemSettingResult.PrintUmu("HtsSaigaiKampuSeikyuEdit", "JimushoName", False)
            Else
                KamenAite = printItemSettingResult.PrintUmu("HtsSaigaiKampuSeikyuEdit", "KanyoZeirishi", True)
                KampuKingaku = printItemSettingResult.PrintUmu("HtsSaigaiKampuSeikyuEdit", "JimushoName", True)
            End If
        End If
        ' The office name is resolved even when it will not be printed, because the tax
        ' accountant's position below depends on it.
        name = ""

        '事務所名 HTS設定_HTS入力情報入力
        If htsB010CommonData.M_HtsB010Common(0).HtsJimushoNameKbn = False Then
            ' HtsJimushoNameKbn False takes the office name from FwkKomonsakiUtil for the current
            ' user context. True uses the name entered in the HTS input table.
            name = Jalnorex.Pap05.Framework.UI.FwkKomonsakiUtil.GetKomonsakiJimushoName(MyBase.UserContext) '事務所名を印字
        Else
            name = htsB010CommonData.M_HtsB010Common(0).HtsJimushoName '事務所名を印字
        End If
        ' KampuKingaku here is the JimushoName print flag set above, not an amount.
        If KampuKingaku Then
            report.Text("JimushoName", name)
        End If

        '税理士
        Dim name3 As String = ""
        '作成税理士　HTS設定_HTS入力情報入力
        If htsB010CommonData.M_HtsB010Common(0).ZeirishiNameKbn = False Then
            ' The accountant name follows the same source rule as the office name, but it is
            ' driven by ZeirishiNameKbn.
            name3 = Jalnorex.Pap05.Framework.UI.FwkKomonsakiUtil.GetKomonsakiZeirishiName(MyBase.UserContext) '税理士名を印字
        Else
            name3 = htsB010CommonData.M_HtsB010Common(0).ZeirishiName '税理士名を印字
        End If

        ' KamenAite carries the KanyoZeirishi print flag, so a False result leaves both accountant
        ' fields unwritten.
        If KamenAite Then
            '事務所名がないときは1段目に出力
            If name = "" Then
                ' An empty office name puts the accountant in the first field, ZeirishiName, and
                ' otherwise it goes to ZeirishiName2. The check looks at the name itself, so a
                ' non-empty office name whose printing was turned off still pushes the accountant
                ' to the second field.
                report.Text("ZeirishiName", name3)
            Else
                report.Text("ZeirishiName2", name3)
            End If
        End If

        'e-tax寄付金通知利用
        If htsSaigaiKampuSeikyuCommon.M_HtsSaigaiKampuSeikyuCommon(0).EtaxKampukinTuchiKbn = True Then
            ' True prints the check mark character. False writes a full-width space, so the field
            ' is always set rather than left untouched.
            report.Text("EtaxKampukinTuchiKbn", "レ")
        Else
            report.Text("EtaxKampukinTuchiKbn", "　")
        End If

        'Disposeの呼び忘れ対応
        cmmKomonsakiInfo.Dispose()
        htsB010CommonData.Dispose()
        htsSaigaiKampuSeikyu.Dispose()
        htsBasicInfo.Dispose()

    End Sub
#End Region

End Class
End Namespace
