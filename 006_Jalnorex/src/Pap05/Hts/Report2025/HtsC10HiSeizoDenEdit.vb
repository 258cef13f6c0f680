' Prints the report of detail, subtotal and total lines for the business tax division basis, one
' form per business-form kind, from a DataSet handed to OutputEdit. OutputEdit first pads missing
' tables through CheckDataSet and copies the detail table into the C10HiSeizo field. For each form
' it then picks the layout, fills the header through EditDataSet, prints detail rows with
' control-break subtotals through OutPutPageC10HiSeizoMeisaiDetail, and ends with the total row
' from OutoutGokeiRow. Detail and subtotal rows share one row writer, OutShokeiRow_2, and numbered
' field names such as "(0007)" place each row. Every value is written twice through ReportText,
' once to the named object and once to the same name with "-S" added.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
<ClassVersionAttribute("11.4.1")> _
Public Class HtsC10HiSeizoDenEdit
    Inherits EditBase

    Private Const ClassName As String = "HtsC10HiSeizoDenEdit"

    ''' <summary>1ページあたりの明細行数</summary>
    Private PAGE_DETAIL_COUNTN As Integer = 12

    ''' <summary>皆減増減事業税の表示モード(通期)</summary>
    Private Enum MeisaiShurui
        Detail = 1
        Shokei = 2
    End Enum

    ''' <summary>小計コードの種類</summary>
    Private Enum ShokeiKbn
        ''' <summary>都道府県</summary>
        Todofuken = 0
        ''' <summary>政令都市</summary>
        Seirei = 1
        ''' <summary>東京都・特別区</summary>
        TokyoSpecial = 2
        ''' <summary>東京都・その他の市町村</summary>
        TokyoCity = 3
    End Enum

    Private Structure resultData
        '' 明細部分に仕様される変数
        Public Old_todofukenCode As String
        Public Old_SeireiCode As String
        Public Old_DoubleSeirei As String
        Public Meisai_ID As Integer
        '' 処理の都合上使用する変数
        Public ShokeiFlag_todofuken As Boolean
        Public ShokeiFlag_seirei As Boolean
        Public ShokeiFlag_tokyo As Boolean
    End Structure

    ' 小計計算用の計算情報。メモリ確保の関係上、クラスではなく構造体で構成
    Private Structure calcData
        'キー情報
        Public den_chiho As String
        ''' <summary>
        ''' "0" marks a detail row (set by OutoutDetailRow) and "1" marks a subtotal (set by
        ''' TotalCalc); OutShokeiRow_2 prints it to DEN-SHOKEI-KBN.
        ''' </summary>
        Public shokeikbn As String
        '2.分割基準_事業
        Public jigyoBunkatsuKijunUp As Decimal  '1.増
        Public jigyoBunkatsuKijunDown As Decimal  '2.減
        Public jigyoShotoku400UnderUp As Decimal  '1.増
        Public jigyoShotoku400UnderDown As Decimal  '2.減
        Public jigyoShotoku400UnderTotal As Decimal  '3.計
        Public jigyoShotoku800UnderUp As Decimal  '1.増
        Public jigyoShotoku800UnderDown As Decimal  '2.減
        Public jigyoShotoku800UnderTotal As Decimal  '3.計
        Public jigyoShotoku800OverUp As Decimal  '1.増
        Public jigyoShotoku800OverDown As Decimal  '2.減
        Public jigyoShotoku800OverTotal As Decimal  '3.計
        Public jigyoShotokuUp As Decimal  '1.増
        Public jigyoShotokuDown As Decimal  '2.減
        Public jigyoShotokuTotal As Decimal  '3.計
        Public jigyoFukakachiUp As Decimal  '1.増
        Public jigyoFukakachiDown As Decimal  '2.減
        Public jigyoFukakachiTotal As Decimal  '3.計
        Public jigyoShihonkinUp As Decimal  '1.増
        Public jigyoShihonkinDown As Decimal  '2.減
        Public jigyoShihonkinTotal As Decimal  '3.計
        Public jigyoShunyuUp As Decimal  '1.増
        Public jigyoShunyuDown As Decimal  '2.減
        Public jigyoShunyuTotal As Decimal  '3.計
        '5.分割基準_総務省令
        Public dofukenBunkatsuKijunNin As Decimal
        Public dofukenBunkatsuStandard As Decimal  '3.計
    End Structure

    ''' <summary>
    ''' CheckDataSet merges the input detail table into this field, and the later detail, subtotal
    ''' and shrink steps read it from here rather than from the DataSet.
    ''' </summary>
    Private m_C10HiSeizo As New HtsC10xHiSeizoData
    Friend Property C10HiSeizo() As HtsC10xHiSeizoData
        Set(ByVal value As HtsC10xHiSeizoData)
            m_C10HiSeizo = value
        End Set
        Get
            Return m_C10HiSeizo
        End Get
    End Property
    Private m_C10Total As New HtsC10Data
    Friend Property C10Total() As HtsC10Data
        Set(ByVal value As HtsC10Data)
            m_C10Total = value
        End Set
        Get
            Return m_C10Total
        End Get
    End Property

    Private TodofukenBunkatukbn As String

    ' ****************************************  関数宣言 ここから ******************************************** '

#Region "データセット出力"

    ''' <summary>
    ''' Order matters: CheckDataSet must run first, because the row-0 reads of M_HtsBasicInfo below
    ''' and the M_HtsC10(gyouBan) reads later rely on the rows it pads in.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' Stays 0 for the whole run, so the shrink check always starts at the first selected row
        ' and the detail printer gets 0 as its fallback return.
        Dim detailIndex As Integer = 0 '明細番号

        ' データの整合性を確認する
        Call CheckDataSet(info.Data)

        ' 該当事業所の事業所数分レポート出力を行う
        ' ただし、電気供給業(特例5号)の場合は特殊な出力形態をとる
        Dim jigyousyoCount As Integer = 1

        ' A fresh typed copy of the basic-info table, read only for the business-form kind and the
        ' electricity-supply flag.
        Dim Htsbasic As New Data2025.HtsBasicInfoData
        Htsbasic.Merge(info.Data.Tables("M_HtsBasicInfo"))

        Dim denkiKyokyuGyoKbn As Boolean = Htsbasic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn

        ' Changing gyouBan inside the body changes how many passes run. With JigyoYoshikiKbn "0",
        ' gyouBan becomes 1, Next moves it to 2 and one kind-0 form is printed. With the
        ' electricity flag set, one kind-1 form is printed the same way. Otherwise the passes run
        ' with 0 and then 1, so two forms are printed, kind 0 and then kind 1.
        For gyouBan As Integer = 0 To jigyousyoCount

            ' Form kind for this pass; it picks the layout and filters every table read below ("0"
            ' or "1").
            Dim jisgyoYoshikiKbnGyou As Integer
            Try
                If Htsbasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                    jisgyoYoshikiKbnGyou = 0
                    gyouBan += 1
                ElseIf Htsbasic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                    jisgyoYoshikiKbnGyou = 1
                    gyouBan += 1
                Else
                    jisgyoYoshikiKbnGyou = gyouBan
                End If

                ' Electronic filing uses a separate form for each kind and always turns on layers
                ' C, D and E. Paper output uses one form whose layers depend on the print type and
                ' on the shrink check.
                If ReportCommonInfo.Instance.Etax Then
                    '新フォームを出力する
                    If jisgyoYoshikiKbnGyou = 0 Then
                        Report.FormOpen("HTEA0000_2_Dai1Go", False)
                    Else
                        Report.FormOpen("HTEA0000_2_Dai3Go", False)
                    End If

                    'レイヤープロパティ
                    Report.LayerSet("C,D,E")
                Else
                    ' 「皆減増減事業税の明細及び減免額に関する事項等 一覧表(通期)」出力開始
                    Dim ser_Hts10xHiSeizo As Data2025.HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow() = CType(C10HiSeizo.M_HtsC10xHiSeizo.Select("JigyoYoshikiKbn = '" & jisgyoYoshikiKbnGyou.ToString & "'", "MeisaiID"), Data2025.HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow())
                    ' The rows just selected (this kind only, ordered by MeisaiID) are used only
                    ' by the shrink check below; detail printing builds its own view.
                    Report.FormOpen("HTEA0000_2", False)

                    'レイヤープロパティ
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        ' The simple print type adds no layer here, but the shrink check below can
                        ' still turn on C, D and E.
                        Case PrintSyurui.Simple
                        Case PrintSyurui.Detail
                            Report.LayerSet("C,D,E")
                    End Select

                    '縮小レイヤーか判定
                    If IsShukushoLayer(info.Data, detailIndex, ser_Hts10xHiSeizo, jisgyoYoshikiKbnGyou) = True Then
                        Report.LayerSet("C,D,E")
                    End If

                End If

                ' Runs after the form is opened and its layers are set, and before any text is
                ' written.
                Call PositionSetting(Report, info)

                Call EditDataSet(Report, info, jisgyoYoshikiKbnGyou, denkiKyokyuGyoKbn)

                ' The start and end of the business year are split into four parts each (passed as
                ' "g", "y", "m" and "d") and go into separate boxes on the form.
                ReportText(Report, "WA-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
                ReportText(Report, "WA-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
                ReportText(Report, "WA-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
                ReportText(Report, "WA-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

                ReportText(Report, "WA-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
                ReportText(Report, "WA-ZGYO-IYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
                ReportText(Report, "WA-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
                ReportText(Report, "WA-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
                ReportText(Report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

                ' The usage label is chosen by report kind; for any other kind no WR-YOUTO text is
                ' written.
                Select Case info.ReportSyurui
                    Case ReportSyurui.Teishutsu
                        ReportText(Report, "WR-YOUTO", "提出用")
                    Case ReportSyurui.Teishutsu_Utsushi
                        ReportText(Report, "WR-YOUTO", "提出用写")
                    Case ReportSyurui.Hikae
                        ReportText(Report, "WR-YOUTO", "控用")
                    Case ReportSyurui.Jimushohikae
                        ReportText(Report, "WR-YOUTO", "事務所控用")
                End Select

                ' Each form's rows are checked by IsShukushoLayer from position 0, so the returned
                ' row count is not carried to the next pass.
                Call OutPutPageC10HiSeizoMeisaiDetail(Report, detailIndex, jisgyoYoshikiKbnGyou, denkiKyokyuGyoKbn)
                ' The total row comes from the M_HtsC10 row at index gyouBan, not from the
                ' subtotals printed above.
                Call OutoutGokeiRow(Report, info, jisgyoYoshikiKbnGyou, denkiKyokyuGyoKbn)
            Finally
                ' Runs even when the detail printer throws on an unknown designated-city name, so
                ' the open form is always closed.
                Report.FormClose()
            End Try
        Next

    End Sub

    ''' <summary>
    ''' d0101明細部出力
    ''' </summary>
    Private Function OutPutPageC10HiSeizoMeisaiDetail(ByVal report As EngineBase, ByVal meisaiId As Integer, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean) As Integer

        ' Gateway for prefecture names, municipality names and the designated-city list of a
        ' prefecture; it is called once per row, so a long detail list means many lookups.
        Dim gw As New HtsC10DenEditLogicGW


        ' Row numbers on the form are 1-based, and each detail or subtotal line takes the next
        ' number.
        Dim detailCount As Integer = 1
        ' データが無い(商工会入力欄の前5つなど)場合、値が設定されていない事を考慮(Systemが固定値を設定している)
        Dim C10xHiSeizoView As New DataView(C10HiSeizo.M_HtsC10xHiSeizo)
        ' Rows without ShikuchosonCode, such as the placeholder row CheckDataSet may add, are left
        ' out, and only rows of this form kind are kept.
        C10xHiSeizoView.RowFilter = "Isnull(ShikuchosonCode,'Null Column') <> 'Null Column' And JigyoYoshikiKbn = '" & gyouBan.ToString() & "'"
        ' The control-break logic below depends on this sort: rows of one prefecture, one
        ' designated city or one Tokyo group must be next to each other.
        C10xHiSeizoView.Sort = "ShikuchosonCode"

        ' 表示するデータがない場合、とりあえず値を返す
        If C10xHiSeizoView.Count = 0 Then
            ' With no rows to print, no subtotal is written and the caller's starting number is
            ' returned unchanged.
            Return meisaiId
        End If

        ' 先頭データから都道府県名を取得する
        Dim Old_todofukenCode As String = NullReplace.NStr(C10xHiSeizoView.Item(0).Item("TodofukenCode"))
        ' Seeded from the first sorted row so that the first pass does not see a prefecture
        ' change.
        Dim Old_todofukuname As String = gw.GetTodofukenName(UserContext, Old_todofukenCode)
        ' 先頭データから政令都市リストを取得する)
        Dim TodofukenSeireiCityInfoList As DataSet = gw.GetSeireiCityList(UserContext, Old_todofukenCode)
        Dim targetSeireiCityIndex As Integer = -1   ' 対象の政令都市INDEX(TodofukenSeireiCityInfoListにINDEXとしてアクセスするための変数)
        '-- 小計コード変数
        Dim targetShokeiCode As String = ""
        Dim targetShokeikbn As ShokeiKbn = ShokeiKbn.Todofuken
        ' Set when the current row starts a designated-city group whose city name still has to be
        ' looked up after the prefecture list has been refreshed.
        Dim ShokeiCodeSeirei As Boolean = False

        ' Becomes True only on the extra final pass, which flushes whatever subtotals are still
        ' open.
        Dim todofukenChange As Boolean = False
        '-- Loop変数 -------------------------------------------------------------------------
        For rowIndex As Integer = 0 To C10xHiSeizoView.Count
            '-- Loop処理 -------------------------------------------------------------------------

            Dim dr As DataRowView
            ' The loop runs one pass past the last row; that pass reuses the last row only so that
            ' the break tests have values to work with, and no detail is printed for it.
            If rowIndex = C10xHiSeizoView.Count Then
                '-- 最終データの場合
                dr = C10xHiSeizoView.Item(rowIndex - 1)
                todofukenChange = True
            Else
                dr = C10xHiSeizoView.Item(rowIndex)
            End If
            '-----------------------------
            ' キーブレイクがあるかどうか
            '-----------------------------
            Dim Current_ShikuchosonCode As String = NullReplace.NStr(dr("ShikuchosonCode"))
            ' The name is needed because designated-city grouping compares names by prefix, not
            ' codes.
            Dim Current_ShikuchosonName As String = gw.GetShikuchosonName(UserContext, Current_ShikuchosonCode)

            ' 小計対応
            If targetShokeiCode = "" Or (targetShokeikbn = ShokeiKbn.Seirei And (Not Current_ShikuchosonName.StartsWith(targetShokeiCode))) _
            Or (targetShokeikbn = ShokeiKbn.TokyoSpecial And Not Current_ShikuchosonCode.StartsWith("131")) _
            Or (targetShokeikbn = ShokeiKbn.TokyoCity And Not Current_ShikuchosonCode.StartsWith("13")) _
            Or (targetShokeikbn <> ShokeiKbn.Todofuken And rowIndex = C10xHiSeizoView.Count) _
            Or (todofukenChange And targetShokeiCode <> "") Then

                ' A subtotal is printed here only if a group was open. It ends when the city name
                ' prefix changes, when a code leaves "131" (special wards) or "13" (other Tokyo),
                ' or on the final pass.
                If targetShokeiCode <> "" Then

                    OutputShokeiRow(report, detailCount, targetShokeikbn, Old_todofukenCode, TodofukenSeireiCityInfoList, targetSeireiCityIndex, gyouBan, denkiKyokyuGyoKbn)
                    ' The subtotal takes a row number of its own, so the next detail moves down
                    ' one line.
                    detailCount += 1

                End If
                ' ShikuchosonCode needs at least three characters here, or Substring throws. For a
                ' code such as "132012" the third character is "2", so no city group is opened
                ' except the Tokyo one because it starts with "13".
                If Current_ShikuchosonCode.Substring(2, 1) <> "1" Then
                    targetSeireiCityIndex = -1
                    targetShokeikbn = ShokeiKbn.Todofuken
                    targetShokeiCode = ""
                    ' In this branch Tokyo is the only prefecture that gets a group of its own.
                    If Current_ShikuchosonCode.StartsWith("13") Then
                        targetShokeiCode = "東京都市町村"
                        targetShokeikbn = ShokeiKbn.TokyoCity
                    End If
                Else
                    ' For a code such as "131016" the third character is "1" and the "131" prefix
                    ' selects the special-ward group.
                    If Current_ShikuchosonCode.StartsWith("131") Then
                        targetShokeiCode = "東京都特別区"
                        targetShokeikbn = ShokeiKbn.TokyoSpecial
                        targetSeireiCityIndex = -1
                    Else
                        ' Any other code whose third character is "1" is treated as part of a
                        ' designated city; the lookup waits until the prefecture check below has
                        ' loaded the right city list.
                        ShokeiCodeSeirei = True
                    End If

                End If

            End If
            '-----------------------------
            ' 都道府県が変わったか判定する
            '-----------------------------
            If Old_todofukenCode <> NullReplace.NStr(dr("TodofukenCode")) Or todofukenChange Then
                ' 都道府県の変わり目なので～
                '-----------------------------
                ' 旧明細の都道府県小計出力処理
                '-----------------------------
                If rowIndex > 0 Then
                    ' The prefecture subtotal comes after any city or Tokyo subtotal printed
                    ' above, so each group closes before its prefecture does. On the first row
                    ' (rowIndex 0) there is nothing to close.
                    OutputShokeiRow(report, detailCount, ShokeiKbn.Todofuken, Old_todofukenCode, Nothing, -1, gyouBan, denkiKyokyuGyoKbn)
                    detailCount += 1
                End If
                ' 都道府県の変わり目なので新明細の都道府県名をセットする
                Old_todofukenCode = NullReplace.NStr(dr("TodofukenCode"))
                ' Refreshing the list here is what lets the designated-city lookup below search
                ' the new prefecture's cities.
                Old_todofukuname = gw.GetTodofukenName(UserContext, Old_todofukenCode)
                TodofukenSeireiCityInfoList = gw.GetSeireiCityList(UserContext, Old_todofukenCode)
            End If
            '----------------------------------
            ' 政令都市小計出力用のコード情報取得
            '----------------------------------
            If ShokeiCodeSeirei Then
                ' Cleared at once so that the lookup runs only for the row that opened the group.
                ShokeiCodeSeirei = False
                ' 政令都市チェック
                '   政令都市リストから同じ政令コードがあるかどうか検索する
                For seirei As Integer = 0 To TodofukenSeireiCityInfoList.Tables(0).Rows.Count - 1
                    If Current_ShikuchosonName.StartsWith(NullReplace.NStr(TodofukenSeireiCityInfoList.Tables(0).Rows(seirei).Item("ShikuchosonName"))) Then
                        targetShokeiCode = NullReplace.NStr(TodofukenSeireiCityInfoList.Tables(0).Rows(seirei).Item("ShikuchosonName"))
                        targetShokeikbn = ShokeiKbn.Seirei
                        targetSeireiCityIndex = seirei
                        Exit For
                    End If
                Next

                ' No matching city is a hard stop: a message is shown and the whole output is
                ' abandoned by the exception.
                If targetShokeiCode = "" Then
                    ' 政令都市コード取得エラー
                    UIUtil.ShowMessage(UserContext, "HTS_Err_SeireiCityName", "1", Current_ShikuchosonName, "2", Current_ShikuchosonCode, "", "")
                    Throw New Pap05ArgumentException("電子申告データ抽出中にエラーが発生しました。")
                End If
            End If

            '-----------------------------
            ' 明細の出力処理
            '-----------------------------
            If Not todofukenChange Then
                ' Detail rows are printed only on real passes, after any subtotals that this row
                ' closed.
                OutoutDetailRow(report, detailCount, C10xHiSeizoView(rowIndex), gyouBan, denkiKyokyuGyoKbn)
                detailCount += 1
            End If

        Next

        ' One past the last row number used. For example, three details in one open city group
        ' within one prefecture give rows 1 to 3, city subtotal 4 and prefecture subtotal 5, and 6
        ' is returned.
        Return detailCount
    End Function

#End Region


    ''' <summary>
    ''' 縮小レイヤーか判定を行う
    ''' </summary>
    ''' <param name="ds">判定対象データ</param>
    ''' <param name="meisaiid">現在ページの明細先頭明細ID</param>
    Private Function IsShukushoLayer(ByVal ds As DataSet _
                        , ByVal meisaiid As Integer _
                        , ByVal hiSeizoRows() As Data2025.HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow _
                        , ByVal gyouBan As Integer _
                        ) As Boolean

        '金額制限
        Dim limitMaxKin As Decimal = 999999

        '人数制限
        Dim limitMaxNin As Decimal = 99999


        ' False only when no selected detail row and no total-row value goes over the limits.
        Dim result As Boolean
        ' A fresh typed copy of M_HtsC10, so that the total row of this form kind can be read by
        ' index.
        Dim HtsC10 As New HtsC10Data


        'HtsC10データ取得
        HtsC10.Merge(ds.Tables("M_HtsC10"))

        '該当するデータが存在するか確認
        result = IsOutGakuLengthOther(limitMaxKin, limitMaxNin, hiSeizoRows, HtsC10, meisaiid, gyouBan)

        ' True makes the caller turn on layers C, D and E.
        Return result

    End Function

    ''' <summary>
    ''' 出力桁数超え判定
    ''' </summary>
    ''' <param name="limitMaxKin">出力桁数限界</param>
    Private Function IsOutGakuLengthOther(ByVal limitMaxKin As Decimal _
                                        , ByVal limitMaxNin As Decimal _
                                        , ByVal hiSeizoRows() As Data2025.HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow _
                                        , ByVal HtsC10 As Data2025.HtsC10Data _
                                        , ByVal meisaiid As Integer _
                                        , ByVal gyouBan As Integer _
                                        ) As Boolean

        ' The check covers only one page window of twelve rows, starting at meisaiid.
        Dim detailEndIndex As Integer
        ' For example, with meisaiid 0 and 20 rows the window ends at 11; with 5 rows it ends at
        ' 4. With no rows it ends at -1, and the loop below does not run.
        If meisaiid + 12 <= hiSeizoRows.Length Then
            detailEndIndex = meisaiid + 11
        Else
            detailEndIndex = hiSeizoRows.Length - 1
        End If

        ' Limits are strict: 999999 still fits, while 1000000 returns True at the first field that
        ' reaches it.
        For i As Integer = meisaiid To detailEndIndex
            ' Only total columns, plus both sides of the revenue column and the two
            ' prefecture-basis values, are checked for detail rows.
            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NJigyoShotoku800UnderTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NJigyoShotoku800OverTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NJigyoShotokuTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NJigyoFukakachiTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NJigyoShihonkinTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NJigyoShunyuUp) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NJigyoShunyuDown) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NJigyoShunyuTotal) Then
                Return True
            End If

            ' The head count has its own smaller limit (99999); every other check uses the amount
            ' limit.
            If limitMaxNin < NullReplace.NDec(hiSeizoRows(i).NDofukenBunkatsuKijunNin) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(hiSeizoRows(i).NDofukenBunkatsuStandard) Then
                Return True
            End If
        Next

        '小計行
        With HtsC10
            ' M_HtsC10 is indexed by position, so this relies on row 0 being kind "0" and row 1
            ' being kind "1", the order CheckDataSet creates when it pads the table.
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotoku800UnderTotalUp) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotoku800UnderTotalDown) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotoku800UnderTotal) Then
                Return True
            End If


            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotoku800OverTotalUp) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotoku800OverTotalDown) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotoku800OverTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotokuTotalUp) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotokuTotalDown) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotokuTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoFukakachiTotalUp) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoFukakachiTotalDown) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoFukakachiTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShihonkinUp) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShihonkinDown) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShihonkinTotal) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShunyuTotalUp) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShunyuTotalDown) Then
                Return True
            End If

            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShunyuTotal) Then
                Return True
            End If

            ' For the total row the prefecture basis is checked only through its standard total;
            ' the head-count total is not checked.
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NDofukenBunkatsuStandardTotal) Then
                Return True
            End If

        End With

        ' Nothing is over its limit, so the normal layer set chosen by the caller stays in place.
        Return False
    End Function

#Region "項目設定"

    ''' <summary>
    ''' Copies the four tables into typed datasets, writes the header values through EditDataSetC10,
    ''' and then frees the copies.
    ''' </summary>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)

        Dim common As New CmmKomonsakiInfoData       '商工会基本情報
        Dim htsBasic As New HtsBasicInfoData         '法人事業概況説明書（ヘッダー）
        Dim htsChiho As New HtsChihoBasicInfoData    '法人事業概況説明書（地方税法第五十三条第一項に規定する申告書）
        Dim c10 As New HtsC10Data                    '皆減増減事業税の明細及び減免額に関する事項等

        ' Row 0 of each copy is read later; CheckDataSet has already made sure each table has at
        ' least one row.
        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
        c10.Merge(info.Data.Tables("M_HtsC10"))


        ' 皆減増減事業税の項目セット
        Call EditDataSetC10(Report, common, htsBasic, htsChiho, c10, info, gyouBan, denkiKyokyuGyoKbn)

        ' Kept in a field after EditDataSetC10 has finished with the same row.
        TodofukenBunkatukbn = htsChiho.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn

        ' オブジェクトの破棄
        common.Dispose()
        ' The copies are disposed here; the values already written to the report are not affected.
        htsBasic.Dispose()
        htsChiho.Dispose()
        c10.Dispose()

    End Sub
#End Region

#Region "項目出力"

    ''' <summary>
    ''' Makes sure every table that is later read by index has rows. A missing table gets
    ''' placeholder rows keyed to the current office and client. The four header tables are merged
    ''' back into ds, while the detail table is kept in C10HiSeizo.
    ''' </summary>
    Private Sub CheckDataSet(ByVal ds As DataSet)

        Dim common As New CmmKomonsakiInfoData       '商工会基本情報
        Dim htsBasic As New HtsBasicInfoData         '法人事業概況説明書（ヘッダー）
        Dim htsChiho As New HtsChihoBasicInfoData    '法人事業概況説明書（地方税法第五十三条第一項に規定する申告書）
        Dim c10 As New HtsC10Data                    '皆減増減事業税の明細及び減免額に関する事項等

        common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
        htsChiho.Merge(ds.Tables("M_HtsChihoBasicInfo"))
        c10.Merge(ds.Tables("M_HtsC10"))
        ' Repeated calls on the same instance add to the same C10HiSeizo dataset.
        C10HiSeizo.Merge(ds.Tables("M_HtsC10xHiSeizo"))

        ' Each check pads a table only when it is completely empty; a table that already has rows
        ' is left as it is.
        If 0 = common.M_CmmKomonsakiInfo.Count Then
            Dim newRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            newRow.JimushoID = UserContext.JimushoID
            newRow.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(newRow)
        End If
        If 0 = htsBasic.M_HtsBasicInfo.Count Then
            Dim newRow As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            newRow.JimushoID = UserContext.JimushoID
            newRow.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(newRow)
        End If
        If 0 = htsChiho.M_HtsChihoBasicInfo.Count Then
            Dim newRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            newRow.JimushoID = UserContext.JimushoID
            newRow.NaibuID = UserContext.Komonsaki.NaibuID
            htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(newRow)
        End If

        ' An empty M_HtsC10 gets exactly two rows, one for each form kind.
        If 0 = c10.M_HtsC10.Count Then
            ' The loop stops after adding two rows, so index 0 holds kind "0" and index 1 holds
            ' kind "1".
            Do While c10.M_HtsC10.Count < 2
                Dim newRow As HtsC10Data.M_HtsC10Row = c10.M_HtsC10.NewM_HtsC10Row
                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' The current row count becomes the kind: "0" for the first row added and "1" for
                ' the second.
                newRow.JigyoYoshikiKbn = c10.M_HtsC10.Count.ToString()
                c10.M_HtsC10.AddM_HtsC10Row(newRow)
            Loop
        End If

        ' The placeholder row sets no ShikuchosonCode.
        If 0 = C10HiSeizo.M_HtsC10xHiSeizo.Count Then
            Dim newRow As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow = C10HiSeizo.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow
            newRow.JimushoID = UserContext.JimushoID
            newRow.NaibuID = UserContext.Komonsaki.NaibuID
            ' MeisaiID 0 matches the ordering key used by the selection in OutputEdit.
            newRow.MeisaiID = 0
            C10HiSeizo.M_HtsC10xHiSeizo.AddM_HtsC10xHiSeizoRow(newRow)
        End If


        ' Merging back makes the padded rows visible to every later step that reads info.Data.
        ds.Merge(common.M_CmmKomonsakiInfo)
        ds.Merge(htsBasic.M_HtsBasicInfo)
        ds.Merge(htsChiho.M_HtsChihoBasicInfo)
        ds.Merge(c10.M_HtsC10)

        ' オブジェクトの破棄
        common.Dispose()
        htsBasic.Dispose()
        htsChiho.Dispose()
        c10.Dispose()

    End Sub

    ''' <summary>
    ''' Prints one detail line: the office name and address, or a "(小計)" label when the row has no
    ''' name, and then the shared row fields through OutShokeiRow_2.
    ''' </summary>
    Private Sub OutoutDetailRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowMeisai As DataRowView, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
        ' A row with a null name gets only the label, not the name and address fields.
        If rowMeisai.Item("JigyoshoName") IsNot DBNull.Value Then
            ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("0000") & ")", rowMeisai.Item("JigyoshoName"))
            ReportText(report, "WT-ADR-2(" & detailid.ToString("0000") & ")", NullReplace.NStr(rowMeisai.Item("Address")))
        Else
            ' The label goes into a separate field from the name. Like every field here, the row
            ' number is padded to four digits, so row 7 writes "WC-SYOUKEI-(0007)".
            ReportText(report, "WC-SYOUKEI-(" & detailid.ToString("0000") & ")", "(小計)")
        End If


        ' A new local structure. Fields not set below stay at Decimal zero, so a detail row prints
        ' only the two division-basis amounts, the head count and the standard amount.
        Dim Calc As calcData

        ' A detail row prints its own municipality code in the code column.
        Calc.den_chiho = NullReplace.NStr(rowMeisai.Item("ShikuchosonCode"))
        ' "0" marks a detail line; subtotals use "1".
        Calc.shokeikbn = "0"
        Calc.jigyoBunkatsuKijunUp = NullReplace.NDec(rowMeisai.Item("JigyoBunkatsuKijunUp"))
        Calc.jigyoBunkatsuKijunDown = NullReplace.NDec(rowMeisai.Item("JigyoBunkatsuKijunDown"))
        Calc.dofukenBunkatsuKijunNin = NullReplace.NDec(rowMeisai.Item("DofukenBunkatsuKijunNin"))
        Calc.dofukenBunkatsuStandard = NullReplace.NDec(rowMeisai.Item("DofukenBunkatsuStandard"))

        ' Detail and subtotal lines share this writer, so any change to its field layout affects
        ' both.
        OutShokeiRow_2(report, detailid, Calc, gyouBan, denkiKyokyuGyoKbn)


    End Sub

    ''' <summary>
    ''' Builds the filter for one subtotal group, adds up the matching rows with TotalCalc, and
    ''' prints the subtotal line with its label in the address slot.
    ''' </summary>
    Private Sub OutputShokeiRow(ByVal Report As EngineBase _
        , ByVal DetailID As Integer, ByVal Kubun As ShokeiKbn _
        , ByVal TodofukenCode As String _
        , ByVal TodofukenSeireiCityInfoList As DataSet _
        , ByVal SeireiCityIndex As Integer _
        , ByVal gyouBan As Integer _
        , ByVal denkiKyokyuGyoKbn As Boolean _
    )

        Dim gw As New HtsC10DenEditLogicGW

        ' A local structure, so every amount starts at zero before TotalCalc adds to it.
        Dim Calc As calcData
        ' A new view on the same table, so the filter set here does not affect the view the detail
        ' loop is walking.
        Dim C10xHiSeizoView As New DataView(C10HiSeizo.M_HtsC10xHiSeizo)
        '-- 抽出対象の政令指定都市区データ取得-----------------------------------------------------
        Dim DrSeireiCityInfo As DataRow = Nothing
        ' For a Seirei subtotal the caller must pass a valid index; the Seirei branch below reads
        ' this row without checking for Nothing.
        If SeireiCityIndex >= 0 Then DrSeireiCityInfo = TodofukenSeireiCityInfoList.Tables(0).Rows(SeireiCityIndex)

        '-- 小計ごとの対象範囲を決める値の生成 -----------------------------------------------------
        Dim ShokeiSQL As String = Nothing
        Dim ShokeiMeisho As String = Nothing
        Select Case Kubun
            Case ShokeiKbn.Todofuken
                ' A two-character prefecture code plus "0000" gives a six-character code, for
                ' example "13" becomes "130000".
                Calc.den_chiho = TodofukenCode & "0000"
                ShokeiMeisho = "（" & gw.GetTodofukenName(UserContext, TodofukenCode) & "小計）"
                ' Only the prefecture filter also requires MeisaiKbn = '1'; the city and Tokyo
                ' filters do not.
                ShokeiSQL = "TodofukenCode = '" & TodofukenCode & "' AND MeisaiKbn = '1'"
            Case ShokeiKbn.Seirei
                ' ShokeiCode is split on "-" into code fragments, and each fragment becomes one
                ' LIKE term below.
                Dim SeireiCode As String() = Split(NullReplace.NStr(DrSeireiCityInfo.Item("ShokeiCode")), "-")
                ' The first four characters of the city code are padded with "000" and cut back to
                ' six: "141003" gives "1410000" and then "141000".
                Calc.den_chiho = (NullReplace.NStr(DrSeireiCityInfo.Item("ShikuchosonCode")).Substring(0, 4) & "000").Substring(0, 6)
                ShokeiMeisho = "（" & NullReplace.NStr(DrSeireiCityInfo.Item("ShikuchosonName")) & "小計）"
                ShokeiSQL = "TodofukenCode = '" & TodofukenCode & "' AND ("
                ' Terms are joined with OR inside the brackets. For example, ShokeiCode "01-02"
                ' with city code "141003" gives "ShikuchosonCode LIKE '14101*' OR ShikuchosonCode
                ' LIKE '14102*'".
                For SeireiCodeIndex As Integer = 0 To SeireiCode.Length - 1
                    If SeireiCodeIndex > 0 Then ShokeiSQL &= " OR "
                    ' The first three characters of the city code are placed before each fragment.
                    ShokeiSQL &= "ShikuchosonCode LIKE '" & NullReplace.NStr(DrSeireiCityInfo.Item("ShikuchosonCode")).Substring(0, 3) & SeireiCode(SeireiCodeIndex) & "*'"
                Next
                ShokeiSQL &= ")"


            Case ShokeiKbn.TokyoSpecial
                ' Fixed six-digit codes mark the two Tokyo subtotals, so they never depend on row
                ' data.
                Calc.den_chiho = "131999"
                ShokeiMeisho = "（東京都特別区小計）"
                ShokeiSQL = "TodofukenCode = '13' AND ShikuchosonCode LIKE '131*'"
            Case ShokeiKbn.TokyoCity
                Calc.den_chiho = "139999"
                ShokeiMeisho = "（東京都市町村小計）"
                ' Every Tokyo row outside "131" falls into this group.
                ShokeiSQL = "TodofukenCode = '13' AND NOT ( ShikuchosonCode LIKE '131*' )"
        End Select
        ' The order does not change the totals; the sort only keeps the view consistent with the
        ' detail view.
        C10xHiSeizoView.Sort = "ShikuchosonCode"
        ' The form-kind filter is added to every group, so kind 0 and kind 1 rows never mix. Only
        ' a prefecture subtotal adds up every column; the other groups add up only four.
        C10xHiSeizoView.RowFilter = ShokeiSQL & " And JigyoYoshikiKbn = '" & gyouBan.ToString() & "'"
        '-- 小計計算処理 ---------------------------------------------------------------------------
        Calc = TotalCalc(C10xHiSeizoView, Kubun = ShokeiKbn.Todofuken, Calc)

        '' 小計名称出力
        ReportText(Report, "WT-ADR-2(" & DetailID.ToString("0000") & ")", ShokeiMeisho)
        ' 小計報出力
        OutShokeiRow_2(Report, DetailID, Calc, gyouBan, denkiKyokyuGyoKbn)

    End Sub

    ''' <summary>
    ''' Writes the shared fields of one numbered row. Income items 34, 35 and 37 are written only on
    ''' form kind 0, and the two prefecture-basis fields only on kind 0 or on kind 1 with the
    ''' electricity flag. Item 38 takes the same 800Over values as item 36.
    ''' </summary>
    Private Sub OutShokeiRow_2(ByVal report As EngineBase _
                            , ByVal detailid As Integer _
                            , ByVal Calc As calcData _
                            , ByVal gyouBan As Integer _
                            , ByVal denkiKyokyuGyoKbn As Boolean _
                            )

        ' The code and the row-kind flag are written to their own fields on every line.
        ReportText(report, "DEN-KOKYO-CODE(" & detailid.ToString("0000") & ")", NullReplace.NStr(Calc.den_chiho))
        ReportText(report, "DEN-SHOKEI-KBN(" & detailid.ToString("0000") & ")", NullReplace.NStr(Calc.shokeikbn))
        ' The up and down division-basis amounts use different formats and widths: ten characters
        ' for up and six for down.
        ReportText(report, "WA-C060-000-KJ-02(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoBunkatsuKijunUp, "##,###,##0", 10, False))
        ReportText(report, "WA-C060-000-KJ-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoBunkatsuKijunDown, "##,##0", 6, False))
        ' Every line gets a right-aligned "計" marker, and both objects of the pair are aligned.
        ReportText(report, "WC-KEI-" & detailid.ToString("0000"), "計")
        report.TextHAlign("WC-KEI-" & detailid.ToString("0000"), HAlign.Right)
        report.TextHAlign("WC-KEI-" & detailid.ToString("0000") & "-S", HAlign.Right)

        ' Kind 0 is the only form that shows these income lines; on kind 1 their fields are left
        ' as they are.
        If gyouBan = 0 Then
            'ｘ第 34 号様式
            ReportText(report, "WA-C060-000-KAZEI-34-JU(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku400UnderUp, "#,###", 5, False))
            ReportText(report, "WA-C060-000-KAZEI-34-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku400UnderDown, "#,###", 5, False))
            ReportText(report, "WA-C060-000-KAZEI-34(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku400UnderTotal, "#,###", 5, False))

            'ｘ第 35 号様式
            ReportText(report, "WA-C060-000-KAZEI-35-JU(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800UnderUp, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-35-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800UnderDown, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-35(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800UnderTotal, "##,###,###", 10, False))
        End If

        'ｘ第 36 号様式
        ReportText(report, "WA-C060-000-KAZEI-36-JU(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800OverUp, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-36-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800OverDown, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-36(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800OverTotal, "##,###,###", 10, False))

        If gyouBan = 0 Then
            'ｘ第 37 号様式
            ReportText(report, "WA-C060-000-KAZEI-37-JU(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotokuUp, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-37-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotokuDown, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-37(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotokuTotal, "##,###,###", 10, False))
        End If

        'ｘ第 38 号様式
        ReportText(report, "WA-C060-000-KAZEI-38-JU(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800OverUp, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-38-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800OverDown, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-38(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShotoku800OverTotal, "##,###,###", 10, False))

        ' 40.事業所得の金額が０を超える事業年度分の分割基準_事業
        ReportText(report, "WA-C060-000-KAZEI-40-JU(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoFukakachiUp, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-40-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoFukakachiDown, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-40(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoFukakachiTotal, "##,###,###", 10, False))

        ' 42.分割基準となる資本金・出資金の額の総額
        ReportText(report, "WA-C060-000-KAZEI-42-JU(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShihonkinUp, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-42-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShihonkinDown, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-42(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShihonkinTotal, "##,###,###", 10, False))

        ' 44.他都道府県に事務所等があるものとした場合における収入金額の額
        ReportText(report, "WA-C060-000-KAZEI-44-JU(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShunyuUp, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-44-JI(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShunyuDown, "##,###,###", 10, False))
        ReportText(report, "WA-C060-000-KAZEI-44(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.jigyoShunyuTotal, "##,###,###", 10, False))

        '分割基準_総務省令
        If gyouBan = 0 OrElse (gyouBan = 1 AndAlso denkiKyokyuGyoKbn = True) Then
            ' The same condition guards these two columns in the total row and the header, so
            ' detail, subtotal and total lines show or hide them together.
            ReportText(report, "WA-C060-000-KJ-03(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.dofukenBunkatsuKijunNin, "###,##0", 7, False))
            ReportText(report, "WA-C060-000-07(" & detailid.ToString("0000") & ")", HtsReportCommon.NRSetFormat(Calc.dofukenBunkatsuStandard, "##,###,###", 10, False))
        End If

    End Sub
    ''' <summary>
    ''' 計算処理を行う
    ''' </summary>
    Private Function TotalCalc(ByVal MeisaiView As DataView, ByVal TodofukenFlag As Boolean, ByVal Calc As calcData) As calcData

        ' Every line that passes through here is marked as a subtotal, whichever branch adds up
        ' the values.
        Calc.shokeikbn = "1"

        ' Calc comes in as a copy (it is a structure passed ByVal), with its code already set by
        ' the caller. The sums add on top of its starting values, which are zero as
        ' OutputShokeiRow passes it.
        If TodofukenFlag Then
            '-- Totalを求める --------------------------------------------------------------------

            For Each drv As DataRowView In MeisaiView
                Calc.jigyoBunkatsuKijunUp += NullReplace.NDec(drv.Item("JigyoBunkatsuKijunUp"))
                Calc.jigyoBunkatsuKijunDown += NullReplace.NDec(drv.Item("JigyoBunkatsuKijunDown"))
                Calc.jigyoShotoku400UnderUp += NullReplace.NDec(drv.Item("JigyoShotoku400UnderUp"))
                Calc.jigyoShotoku400UnderDown += NullReplace.NDec(drv.Item("JigyoShotoku400UnderDown"))
                Calc.jigyoShotoku400UnderTotal += NullReplace.NDec(drv.Item("JigyoShotoku400UnderTotal"))
                'ｘ第 35 号様式
                Calc.jigyoShotoku800UnderUp += NullReplace.NDec(drv.Item("JigyoShotoku800UnderUp"))
                Calc.jigyoShotoku800UnderDown += NullReplace.NDec(drv.Item("JigyoShotoku800UnderDown"))
                Calc.jigyoShotoku800UnderTotal += NullReplace.NDec(drv.Item("JigyoShotoku800UnderTotal"))
                'ｘ第 36 号様式
                Calc.jigyoShotoku800OverUp += NullReplace.NDec(drv.Item("JigyoShotoku800OverUp"))
                Calc.jigyoShotoku800OverDown += NullReplace.NDec(drv.Item("JigyoShotoku800OverDown"))
                Calc.jigyoShotoku800OverTotal += NullReplace.NDec(drv.Item("JigyoShotoku800OverTotal"))
                'ｘ第 37 号様式
                Calc.jigyoShotokuUp += NullReplace.NDec(drv.Item("JigyoShotokuUp"))
                Calc.jigyoShotokuDown += NullReplace.NDec(drv.Item("JigyoShotokuDown"))
                Calc.jigyoShotokuTotal += NullReplace.NDec(drv.Item("JigyoShotokuTotal"))
                'ｘ第 40 号様式
                Calc.jigyoFukakachiUp += NullReplace.NDec(drv.Item("JigyoFukakachiUp"))
                Calc.jigyoFukakachiDown += NullReplace.NDec(drv.Item("JigyoFukakachiDown"))
                Calc.jigyoFukakachiTotal += NullReplace.NDec(drv.Item("JigyoFukakachiTotal"))
                'ｘ第 42 号様式
                Calc.jigyoShihonkinUp += NullReplace.NDec(drv.Item("JigyoShihonkinUp"))
                Calc.jigyoShihonkinDown += NullReplace.NDec(drv.Item("JigyoShihonkinDown"))
                Calc.jigyoShihonkinTotal += NullReplace.NDec(drv.Item("JigyoShihonkinTotal"))
                'ｘ第 44 号様式
                Calc.jigyoShunyuUp += NullReplace.NDec(drv.Item("JigyoShunyuUp"))
                Calc.jigyoShunyuDown += NullReplace.NDec(drv.Item("JigyoShunyuDown"))
                Calc.jigyoShunyuTotal += NullReplace.NDec(drv.Item("JigyoShunyuTotal"))
                Calc.dofukenBunkatsuKijunNin += NullReplace.NDec(drv.Item("DofukenBunkatsuKijunNin"))
                Calc.dofukenBunkatsuStandard += NullReplace.NDec(drv.Item("DofukenBunkatsuStandard"))
            Next

        Else
            '-- Totalを求める -----------------------------------------------------------------------------------

            For Each drv As DataRowView In MeisaiView
                ' City and Tokyo subtotals add up only the division basis and the prefecture
                ' basis, so their other amounts print as zero, just as on detail rows.
                Calc.jigyoBunkatsuKijunUp += NullReplace.NDec(drv.Item("JigyoBunkatsuKijunUp"))
                Calc.jigyoBunkatsuKijunDown += NullReplace.NDec(drv.Item("JigyoBunkatsuKijunDown"))
                Calc.dofukenBunkatsuKijunNin += NullReplace.NDec(drv.Item("DofukenBunkatsuKijunNin"))
                Calc.dofukenBunkatsuStandard += NullReplace.NDec(drv.Item("DofukenBunkatsuStandard"))
            Next

        End If

        ' The copy is returned with the code kept and the totals filled in; the caller's variable
        ' changes only because it is assigned the result.
        Return Calc
    End Function

    ''' <summary>
    ''' Prints the final total line from the stored M_HtsC10 row for this form kind; nothing is
    ''' added up here. It also writes the business-year start and end as plain digit strings.
    ''' </summary>
    Private Sub OutoutGokeiRow(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)

        Dim c10 As New HtsC10Data
        c10.Merge(info.Data.Tables("M_HtsC10"))

        Dim Htsbasic As New HtsBasicInfoData
        Htsbasic.Merge(info.Data.Tables("M_HtsBasicInfo"))

        Dim comInfoTable As New CmmKomonsakiInfoData
        comInfoTable.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

        Dim B010Tabel As New HtsB010CommonData
        B010Tabel.Merge(info.Data.Tables("M_HtsB010Common"))

        ' This flag and the business-form kind decide only the number format of item 36 below.
        Dim gaikeiKazeiKbn As Boolean = Htsbasic.M_HtsBasicInfo(0).GaikeiKazeiKbn

        ' Indexed by position, so this needs the kind-ordered rows that CheckDataSet pads in; an
        ' empty table would throw here.
        Dim row As HtsC10Data.M_HtsC10Row = c10.M_HtsC10(gyouBan)

        ' 合計行出力
        ReportText(report, "WC-KEI-G", "計")
        report.TextHAlign("WC-KEI-G", HAlign.Right)
        report.TextHAlign("WC-KEI-G-S", HAlign.Right)

        ' Total-row fields have fixed names without row numbers, so each form has exactly one
        ' total line.
        ReportText(report, "WA-C100-000-ZB-SU", HtsReportCommon.NRSetFormat(row.NJigyoBunkatsuKijunTotalUp, "##,###,##0", 10, False))
        ReportText(report, "WA-C100-000-JI-SU", HtsReportCommon.NRSetFormat(row.NJigyoBunkatsuKijunTotalDown, "##,##0", 6, False))
        ' As on the detail lines, only form kind 0 shows items 34, 35 and 37.
        If 0 = gyouBan Then
            'ｘ第 34 号様式
            ReportText(report, "WA-C100-000-18-JU", HtsReportCommon.NRSetFormat(row.NJigyoShotoku400UnderTotalUp, "#,##0", 5, False))
            ReportText(report, "WA-C100-000-18-JI", HtsReportCommon.NRSetFormat(row.NJigyoShotoku400UnderTotalDown, "#,##0", 5, False))
            ReportText(report, "WA-C100-000-18", HtsReportCommon.NRSetFormat(row.NJigyoShotoku400UnderTotal, "#,##0", 5, False))
            'ｘ第 35 号様式
            ReportText(report, "WA-C100-000-19-JU", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800UnderTotalUp, "##,###,##0", 10, False))
            ReportText(report, "WA-C100-000-19-JI", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800UnderTotalDown, "##,###,##0", 10, False))
            ReportText(report, "WA-C100-000-19", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800UnderTotal, "##,###,##0", 10, False))
            'ｘ第 37 号様式
            ReportText(report, "WA-C100-000-21-JU", HtsReportCommon.NRSetFormat(row.NJigyoShotokuTotalUp, "##,###,##0", 10, False))
            ReportText(report, "WA-C100-000-21-JI", HtsReportCommon.NRSetFormat(row.NJigyoShotokuTotalDown, "##,###,##0", 10, False))
            ReportText(report, "WA-C100-000-21", HtsReportCommon.NRSetFormat(row.NJigyoShotokuTotal, "##,###,##0", 10, False))
        End If

        ' The only difference between the branches is a trailing "#" instead of "0" in the format,
        ' used when the business-form kind is "1" and the flag is set.
        If Htsbasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" AndAlso gaikeiKazeiKbn = True Then
            'ｘ第 36 号様式
            ReportText(report, "WA-C100-000-20-JU", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800OverTotalUp, "##,###,###", 10, False))
            ReportText(report, "WA-C100-000-20-JI", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800OverTotalDown, "##,###,###", 10, False))
            ReportText(report, "WA-C100-000-20", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800OverTotal, "##,###,###", 10, False))
        Else
            'ｘ第 36 号様式
            ReportText(report, "WA-C100-000-20-JU", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800OverTotalUp, "##,###,##0", 10, False))
            ReportText(report, "WA-C100-000-20-JI", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800OverTotalDown, "##,###,##0", 10, False))
            ReportText(report, "WA-C100-000-20", HtsReportCommon.NRSetFormat(row.NJigyoShotoku800OverTotal, "##,###,##0", 10, False))
        End If

        ' 40.事業所得の金額が０を超える事業年度分の分割基準_事業
        ReportText(report, "WA-C100-000-22-JU", HtsReportCommon.NRSetFormat(row.NJigyoFukakachiTotalUp, "##,###,##0", 10, False))
        ReportText(report, "WA-C100-000-22-JI", HtsReportCommon.NRSetFormat(row.NJigyoFukakachiTotalDown, "##,###,##0", 10, False))
        ReportText(report, "WA-C100-000-22", HtsReportCommon.NRSetFormat(row.NJigyoFukakachiTotal, "##,###,##0", 10, False))

        ' 42.分割基準となる資本金・出資金の額の総額
        ReportText(report, "WA-C100-000-23-JU", HtsReportCommon.NRSetFormat(row.NJigyoShihonkinUp, "##,###,##0", 10, False))
        ReportText(report, "WA-C100-000-23-JI", HtsReportCommon.NRSetFormat(row.NJigyoShihonkinDown, "##,###,##0", 10, False))
        ReportText(report, "WA-C100-000-23", HtsReportCommon.NRSetFormat(row.NJigyoShihonkinTotal, "##,###,##0", 10, False))

        ' 44.他都道府県に事務所等があるものとした場合における収入金額の額
        ReportText(report, "WA-C100-000-24-JU", HtsReportCommon.NRSetFormat(row.NJigyoShunyuTotalUp, "##,###,##0", 10, False))
        ReportText(report, "WA-C100-000-24-JI", HtsReportCommon.NRSetFormat(row.NJigyoShunyuTotalDown, "##,###,##0", 10, False))
        ReportText(report, "WA-C100-000-24", HtsReportCommon.NRSetFormat(row.NJigyoShunyuTotal, "##,###,##0", 10, False))

        '分割基準_総務省令
        If 0 = gyouBan OrElse (1 = gyouBan AndAlso denkiKyokyuGyoKbn = True) Then
            ' Same rule as OutShokeiRow_2, so the totals match the rows above them.
            ReportText(report, "WA-C100-000-D-SU", HtsReportCommon.NRSetFormat(row.NDofukenBunkatsuKijunNinTotal, "###,##0", 7, False))
            ReportText(report, "WA-C100-000-25", HtsReportCommon.NRSetFormat(row.NDofukenBunkatsuStandardTotal, "##,###,##0", 10, False))

        End If

        ' Year, two-digit month and two-digit day are joined into one eight-digit string, for
        ' example year 2 digits padded to four, then "04" and "01".
        ReportText(report, "DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
        ReportText(report, "DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

        ' Only c10 is disposed here.
        row = Nothing
        ' オブジェクトの破棄
        c10.Dispose()

    End Sub

    ''' <summary>
    ''' Sets up the header of the form: it shows the kind-0 or kind-1 markers, writes the income and
    ''' amount lines of the M_HtsC10 row for this kind, and writes the tax-standard amounts. It then
    ''' sets the division-basis circles from TekiyoJigyoBunkatsuKijunKbn and writes the two unit
    ''' texts.
    ''' </summary>
    Private Sub EditDataSetC10(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal htsBasic As HtsBasicInfoData, ByVal htsChiho As HtsChihoBasicInfoData, ByVal c10 As HtsC10Data, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)

        ' Exactly one of the two form markers is shown for kinds 0 and 1; for any other value both
        ' are hidden.
        report.Visible("JigyoYoshiki-1go", 0 = gyouBan)
        report.Visible("JigyoYoshiki-1go-S", 0 = gyouBan)
        report.Visible("JigyoYoshiki-3go", 1 = gyouBan)
        report.Visible("JigyoYoshiki-3go-S", 1 = gyouBan)

        ' 皆増減都道府県又は市町村における事業税の課税標準の計算に関する明細書(総務省令様式第32号の3）
        Dim rowC10 As HtsC10Data.M_HtsC10Row = c10.M_HtsC10(gyouBan)

        '2.所得
        If 0 = gyouBan Then
            '' ①４００万円以下の所得総額
            ReportText(report, "Shotoku400UnderGaku", HtsReportCommon.NRSetFormat(rowC10.Shotoku400UnderGaku, "#,###,###,###,###", 19, True))
            '' ②８００万円以下の所得総額
            ReportText(report, "Shotoku800UnderGaku", HtsReportCommon.NRSetFormat(rowC10.Shotoku800UnderGaku, "#,###,###,###,###", 19, True))
            'ｘ③８００万円を超える所得総額
            ReportText(report, "Shotoku800OverGaku", HtsReportCommon.NRSetFormat(rowC10.Shotoku800OverGaku, "#,###,###,###,###", 19, True))
            ' 所得総額
            ReportText(report, "ShotokuTotal", HtsReportCommon.NRSetFormat(rowC10.ShotokuTotal, "#,###,###,###,###", 19, True))
        End If

        '②地方税法第七十二条の二十四の七第五項に規定する場合にある寄附金等がある場合の所得金額の計算
        '②-エ
        ReportText(report, "ShotokuKeigenFutekiyoGaku", HtsReportCommon.NRSetFormat(rowC10.ShotokuKeigenFutekiyoGaku, "#,###,###,###,###", 19, True))

        '法人
        ReportText(report, "FukakachiGaku", HtsReportCommon.NRSetFormat(rowC10.FukakachiGaku, "#,###,###,###,###", 19, True))
        '資本金等
        ReportText(report, "Shihonkin", HtsReportCommon.NRSetFormat(rowC10.Shihonkin, "#,###,###,###,###", 19, True))
        '収入金額
        ReportText(report, "Shunyukingaku", HtsReportCommon.NRSetFormat(rowC10.Shunyukingaku, "#,###,###,###,###", 19, True))
        rowC10 = Nothing


        '9.地方税法附則第9条第３項に規定する所得割の減収補てん債特例分の合計額
        Dim rowC11 As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo(0)


        ' The tax-standard block follows the same kind and electricity rule as the
        ' prefecture-basis columns.
        If 0 = gyouBan OrElse (1 = gyouBan AndAlso denkiKyokyuGyoKbn = True) Then
            ReportText(report, "WA-C000-000-01-O", HtsReportCommon.NRSetFormat(rowC11.KazeiStandardShitohitokuZeigaku, "#,###,###,###,###", 19, True)) '１控除前のものの額
            ReportText(report, "WA-C000-000-01", HtsReportCommon.NRSetFormat(rowC11.KazeiStandardZeigaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KazeiStandardSpecialKojoGaku", HtsReportCommon.NRSetFormat(rowC11.KazeiStandardSpecialKojoGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C000-000-04", HtsReportCommon.NRSetFormat(rowC11.KazeiStandardKampuKojoGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C000-000-05", HtsReportCommon.NRSetFormat(rowC11.KazeiStandardTaishokuNenkinHojinZei, "#,###,###,###,###", 19, True))
            ReportText(report, "KazeiStandardHojinSashihikiTotal", HtsReportCommon.NRSetFormat(rowC11.KazeiStandardHojinSashihikiTotal, "#,###,###,###,###", 19, True))
        End If
        rowC11 = Nothing
        ' The division-basis kind drives four separate circles. "0" shows circles 01 and 03, "1"
        ' shows 02, "3" shows 04, and any other value (including empty) hides all four.
        Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo(0)
        ' 適用する事業の分割の基準
        Select Case NullReplace.NStr(row.TekiyoJigyoBunkatsuKijunKbn)
            ' Each Select sets its circle both ways, so the visibility left by an earlier form on
            ' the same report is always overwritten.
            Case "0"
                report.Visible("CIRCLE-ZB-KBN-01", True)
                report.Visible("CIRCLE-ZB-KBN-01-S", True)
            Case Else
                report.Visible("CIRCLE-ZB-KBN-01", False)
                report.Visible("CIRCLE-ZB-KBN-01-S", False)
        End Select
        Select Case NullReplace.NStr(row.TekiyoJigyoBunkatsuKijunKbn)
            Case "1"
                report.Visible("CIRCLE-ZB-KBN-02", True)
                report.Visible("CIRCLE-ZB-KBN-02-S", True)
            Case Else
                report.Visible("CIRCLE-ZB-KBN-02", False)
                report.Visible("CIRCLE-ZB-KBN-02-S", False)
        End Select

        ' 主たる事務所等の所在する都道府県
        Select Case NullReplace.NStr(row.TekiyoJigyoBunkatsuKijunKbn)
            ' This circle follows the same "0" value as circle 01, so the two are always shown or
            ' hidden together.
            Case "0"
                report.Visible("CIRCLE-ZB-KBN-03", True)
                report.Visible("CIRCLE-ZB-KBN-03-S", True)
            Case Else
                report.Visible("CIRCLE-ZB-KBN-03", False)
                report.Visible("CIRCLE-ZB-KBN-03-S", False)
        End Select

        ' 主たる事務所等の所在する市町村
        Select Case NullReplace.NStr(row.TekiyoJigyoBunkatsuKijunKbn)
            ' "3" controls only this circle; no other circle reacts to it.
            Case "3"
                report.Visible("CIRCLE-ZB-KBN-04", True)
                report.Visible("CIRCLE-ZB-KBN-04-S", True)
            Case Else
                report.Visible("CIRCLE-ZB-KBN-04", False)
                report.Visible("CIRCLE-ZB-KBN-04-S", False)
        End Select

        ' 事業の分割に関する事業以外の事業に係る分割基準となる単位
        ReportText(report, "WA-C000-000-ZB-TANI", NullReplace.NStr(row.BunkatsuKijunTani1))
        ' Both unit texts are written whatever the basis kind is; NStr turns a null into text
        ' before printing.
        ReportText(report, "WA-C000-000-ZB-TANI2", NullReplace.NStr(row.BunkatsuKijunTani2))
        row = Nothing

    End Sub

    ''' <summary>
    ''' 値を一般送信データ用に成形した上で帳票へ出力する
    ''' </summary>
    ''' <param name="report">出力対象の帳票</param>
    ''' <param name="objname">出力印字項目名</param>
    ''' <param name="value">出力する値</param>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)

        ' Every field exists twice on the form, plain and with "-S" added, and both get the same
        ' value; a form that has only one of the pair still gets both calls.
        report.Text(objname, value)
        report.Text(objname & "-S", value)

    End Sub

    ''' <summary>
    ''' テータベースの登録可否に応じた印字書式を返す
    ''' </summary>
    ''' <param name="isZeroVisible">0非表示可否</param>
    ''' <param name="formatstring">印字書式</param>
    Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String

        ' Swaps only the last character of the format: "##,###" becomes "##,##0" when
        ' isZeroVisible is True and stays "##,###" when it is False. An empty string makes
        ' Substring throw.
        Dim ret As String

        ' A trailing "0" keeps at least one digit, so zero prints as "0"; a trailing "#" leaves
        ' that digit optional.
        If isZeroVisible Then
            ret = formatstring.Substring(0, formatstring.Length - 1) & "0"
        Else
            ret = formatstring.Substring(0, formatstring.Length - 1) & "#"
        End If

        Return ret

    End Function

#End Region


    ' ****************************************  関数定義 ここまで ******************************************** '

End Class
End Namespace
