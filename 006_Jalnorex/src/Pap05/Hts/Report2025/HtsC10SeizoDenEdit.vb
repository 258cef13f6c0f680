' Lays out the C10 report pages, which list office-level amounts by municipality code with
' subtotals and a closing totals block. OutputEdit first runs CheckDataSet, which loads the seizo
' rows into the shared C10Seizo field and adds placeholder rows to empty tables. It then opens one
' form per form kind (gyouBan 0 or 1) and picks its layers. It writes the header, the numbered
' detail and subtotal rows and the totals, then closes the form. OutPutPageC10SeizoMeisaiDetail
' walks the sorted rows and decides where each subtotal goes, OutputShokeiRow and TotalCalc add up
' the rows in a group, and OutShokeiRow_2 prints one numbered row. Every value goes through
' ReportText, which writes it to a field and to that field's "-S" twin.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' Shares one seizo dataset across its methods: CheckDataSet fills it, and the page, detail and
    ''' subtotal routines read from it. OutputEdit must therefore call CheckDataSet before any of
    ''' them.
    ''' </summary>
    <Framework.Library.Attribute.ClassVersionAttribute("11.4.1")> _
    Public Class HtsC10SeizoDenEdit
        Inherits EditBase


        Private Const ClassName As String = "HtsC10SeizoDenEdit"


        Private PAGE_DETAIL_COUNTN As Integer = 12

        ''' <summary>
        ''' Holds the seizo detail rows merged by CheckDataSet. OutputEdit reads it to pick its
        ''' layer, and the detail walk and OutputShokeiRow build their DataViews over it.
        ''' </summary>
        Private m_C10Seizo As New HtsC10xSeizoData
        Private m_C10Total As New HtsC10Data

        ''' <summary>
        ''' Set by EditDataSet from row 0 of the chiho base-info table on each page.
        ''' </summary>
        Private TodofukenBunkatukbn As String

        ''' <summary>
        ''' 事業所所得金額等内訳
        ''' </summary>
        Friend Property C10Seizo As HtsC10xSeizoData
            Get
                Return m_C10Seizo
            End Get
            Set(value As HtsC10xSeizoData)
                m_C10Seizo = value
            End Set
        End Property


        ''' <summary>
        ''' Prints one form, or the two form kinds in turn, for the current client. Each page gets
        ''' its form and layers, the header, the numbered breakdown rows with subtotals, and the
        ''' totals block from the M_HtsC10 row at the same gyouBan.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            Dim Page_ID As Integer = 0

            ' Must come first. It fills C10Seizo and adds a row to any empty base table, so the
            ' index-0 row reads below and in the helpers find a row.
            CheckDataSet(info.Data)

            Dim Cnt As Integer = 1

            Dim basic As New HtsBasicInfoData
            basic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            Dim DenkiKyokyuGyoKbn As Boolean
            ' Row 0 exists even for a client with no saved base info, because CheckDataSet adds
            ' one.
            DenkiKyokyuGyoKbn = basic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn

            For I As Integer = 0 To Cnt
                ' The Finally closes the form opened in this pass even if editing throws, as the
                ' seirei-city lookup can. Each FormOpen is therefore matched by a FormClose.
                Try

                    Dim gyouBan As Integer

                    If basic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                        gyouBan = 0
                        I = I + 1
                    ElseIf basic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                        gyouBan = 1
                        I = I + 1
                    Else
                        gyouBan = I
                    End If


                    ' The e-tax output opens a separate form for each kind and always sets layers
                    ' C, D and E. The print-kind and size checks below run only for the paper
                    ' form.
                    If ReportCommonInfo.Instance.Etax Then
                        If gyouBan = 0 Then
                            Report.FormOpen("HTCA0000_2_Dai1Go", False)
                        Else
                            Report.FormOpen("HTCA0000_2_Dai3Go", False)
                        End If
                        Report.LayerSet("C,D,E")
                    Else
                        ' Only rows of the current kind, ordered by MeisaiID, go to the size
                        ' check, so index 0 there is this kind's first row.
                        Report.FormOpen("HTCA0000_2", False)
                        '印刷様式で分岐
                        Dim SeizoRows As HtsC10xSeizoData.M_HtsC10xSeizoRow() = DirectCast(C10Seizo.M_HtsC10xSeizo, DataTable).Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'", "MeisaiID")
                        ' PrintSyurui.All keeps the form's default layers. Any PrintSyurui value
                        ' not listed here also leaves them unchanged.
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.All
                                'デフォルトなので何もしない
                            Case PrintSyurui.Gaikei
                                'C,D,Eレイヤの場合はいくら金額が大きくなっても出力
                                Report.LayerSet("C,D,E")
                        End Select
                        ' SeizoRows holds only this form's rows, so the check always starts at
                        ' row index 0.
                        If IsShukushoLayer(info.Data, 0, SeizoRows, gyouBan) Then
                            Report.LayerSet("C,D,E")
                        End If
                    End If

                    ' The inherited position setup runs before any text is written for this page.
                    PositionSetting(Report, info)

                    Call EditDataSet(Report, info, gyouBan, DenkiKyokyuGyoKbn)

                    'C100
                    'C100

                    '提出年月日
                    '開始年月日
                    Call ReportText(Report, "WA-ZGYO-ZGG", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
                    '開始年月日      【年】
                    Call ReportText(Report, "WA-ZGYO-ZYY", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
                    '開始年月日      【月】
                    Call ReportText(Report, "WA-ZGYO-ZMM", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
                    '開始年月日      【日】
                    Call ReportText(Report, "WA-ZGYO-ZDD", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

                    '終了年月日
                    '終了年月日      【元号】
                    Call ReportText(Report, "WA-ZGYO-IGG", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
                    '終了年月日      【年】
                    Call ReportText(Report, "WA-ZGYO-IYY", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
                    '終了年月日      【月】
                    Call ReportText(Report, "WA-ZGYO-IMM", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
                    '終了年月日      【日】
                    Call ReportText(Report, "WA-ZGYO-IDD", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

                    '法人名
                    Call ReportText(Report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

                    '用途区分
                    Select Case info.ReportSyurui
                        ' Each output purpose maps to one label. Any other ReportSyurui value
                        ' leaves WR-YOUTO empty.
                        Case ReportSyurui.Teishutsu
                            Call ReportText(Report, "WR-YOUTO", "提出用")
                        Case ReportSyurui.Teishutsushiyou
                            Call ReportText(Report, "WR-YOUTO", "提出用写")
                        Case ReportSyurui.Hikae
                            Call ReportText(Report, "WR-YOUTO", "控用")
                        Case ReportSyurui.JimushoHikae
                            Call ReportText(Report, "WR-YOUTO", "事務所控用")
                    End Select

                    ' Page_ID receives the next unused row number. The method hands its meisaiId
                    ' argument back unchanged only when there are no rows to print.
                    Page_ID = OutPutPageC10SeizoMeisaiDetail(Report, Page_ID, gyouBan, DenkiKyokyuGyoKbn)

                    ' The totals block is written after the rows and is taken from the M_HtsC10
                    ' row at index gyouBan.
                    Call OutoutGokeiRow(Report, info, gyouBan, DenkiKyokyuGyoKbn)

                Finally
                    '次のページを準備する処理は基本的に必要
                    Report.FormClose()
                End Try

            Next
        End Sub

        ''' <summary>
        ''' Prints the rows sorted by municipality code, each on its own numbered line. A subtotal
        ''' line follows each seirei city, the Tokyo special wards, the other Tokyo municipalities
        ''' and each prefecture. Group membership is followed through Kubun, SeireiCityName and
        ''' SeireiCityIndex. A group's subtotal is printed when a row outside it arrives, and one
        ''' extra pass after the last row prints any subtotals still open. Returns the number after
        ''' the last line used.
        ''' </summary>
        Private Function OutPutPageC10SeizoMeisaiDetail(report As EngineBase, ByVal meisaiId As Integer, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean) As Integer


            Dim Gw As New HtsC10DenEditLogicGW            '委譲クラスのインスタンス
            ' Detail and subtotal lines share this single counter, so every printed line uses the
            ' next number, starting at 1.
            Dim renban As Integer = 1
            '編集対象データテーブルの整形
            Dim MeisaiView As New DataView(C10Seizo.M_HtsC10xSeizo)
            ' Rows without a ShikuchosonCode are left out, which includes the placeholder row
            ' CheckDataSet adds. Sorting by code keeps each prefecture and each city's codes
            ' together, which the group-end tests rely on.
            MeisaiView.RowFilter = "Isnull(ShikuchosonCode,'Null Column') <> 'Null Column' And JigyoYoshikiKbn = '" & gyouBan.ToString() & "'"
            MeisaiView.Sort = "ShikuchosonCode"
            ' With no rows, nothing is printed and the input number is returned as is.
            If MeisaiView.Count = 0 Then
                Return meisaiId
            End If

            Dim DataIndex As Integer                                '表示行インデックス
            Dim k As Integer
            Dim SortData As DataRowView                             '表示行データ
            '集計時コード（都道府県、郡政令区、政令市）、集計時名称(都道府県,郡政令区、政令市)

            '現在の行のTodofukenCode
            Dim TodofukenCode As String = NullReplace.NStr(MeisaiView(0).Item("TodofukenCode")) 'データビューの最初の行のTodofukenCode を取得
            Dim TodofukenName As String = Gw.GetTodofukenName(UserContext, TodofukenCode)   '都道府県名を取得
            Dim SeireiCityNames As DataSet = Gw.GetSeireiCityList(UserContext, TodofukenCode)

            ' -1 means no seirei city is selected. OutputShokeiRow reads a city entry only when
            ' the index is 0 or more.
            Dim SeireiCityIndex As Integer = -1                     '政令市・郡のインデックス.初期値を-1とする(対象の都道府県に属していないってこと)
            Dim SeireiCityName As String = ""     '政令市・郡の名称



            Dim SeireiCityCode As String            '政令市・郡のコード
            Dim ShikuchosonName As String           '市区町村の名称

            Dim Kubun As ShokeiKbn = ShokeiKbn.Todofuken    '集計処理区分(都道府県小計が初回なので初期値を0)
            Dim SeireiCitySyoke As Boolean = False          '政令市処理のための一時フラグ
            Dim finalLine As Boolean = False                '最後の行の処理のためのフラグ

            ' The loop runs one step past the last row. On that step (DataIndex = Count) the last
            ' row is used again with finalLine set, only to print pending subtotals; no detail
            ' line is printed then.
            For DataIndex = 0 To MeisaiView.Count                   '表示行の数だけループ
                '行インデックスが表示件数と同じ場合最後の行処理となるフラグをセット
                If DataIndex = MeisaiView.Count Then
                    SortData = MeisaiView(DataIndex - 1)            'データビューの最後の行のデータを取得
                    finalLine = True                                'フラグのセット
                Else
                    SortData = MeisaiView(DataIndex)                'データビューデータ
                End If

                With SortData
                    SeireiCityCode = NullReplace.NStr(.Item("ShikuchosonCode"))
                    ' The municipality name is used for the seirei prefix test below. An open
                    ' group ends when no group is open, when the name no longer starts with the
                    ' seirei city name, when a special-ward group meets a code not starting "131",
                    ' when a Tokyo-city group meets a code outside "13", or on the final pass. At
                    ' that point the old group's subtotal is printed and the new row's group is
                    ' chosen.
                    ShikuchosonName = Gw.GetShikuchosonName(UserContext, SeireiCityCode)

                    '政令市行が終了
                    '都道府県が変わった
                    '東京特別区が終了
                    '東京市町村が終了
                    '都道府県行
                    '市町村最後の行
                    '前回の行が政令市,東京特別区,東京市町村のどれでも無い状態で最後の行の場合
                    If SeireiCityName = "" Or _
                         Kubun = ShokeiKbn.Seirei And Not ShikuchosonName.StartsWith(SeireiCityName) Or _
                         Kubun = ShokeiKbn.TokyoSpecial And Not SeireiCityCode.StartsWith("131") Or _
                         Kubun = ShokeiKbn.TokyoCity And Not SeireiCityCode.StartsWith("13") Or _
                         Not Kubun = ShokeiKbn.Todofuken And DataIndex = MeisaiView.Count Or _
                         finalLine And Not SeireiCityName = "" Then


                        '前回の行の小計を出力     "表示区分-枝番(MeiSaiID)-小計"を単位とした金額項目を集計し出力する共通処理
                        If SeireiCityName <> "" Then
                            '政令市出力
                            OutputShokeiRow(report, renban, Kubun, TodofukenCode, SeireiCityNames, SeireiCityIndex, gyouBan, denkiKyokyuGyoKbn)
                            renban += 1
                        End If

                        ' A third code character of "1" marks a ward-style code. Those under "131"
                        ' become the Tokyo special-ward group. Any other such code is matched to a
                        ' seirei city after the prefecture refresh below, so the lookup uses the
                        ' new prefecture's city list.
                        If SeireiCityCode.Substring(2, 1) = "1" Then
                            '集計区分が東京都で政令パターンの場合
                            If SeireiCityCode.StartsWith("131") Then
                                SeireiCityName = "東京都特別区"
                                Kubun = ShokeiKbn.TokyoSpecial      '政令市処理
                                SeireiCityIndex = -1
                            Else
                                SeireiCitySyoke = True
                            End If
                        Else
                            ' Other codes reset to a plain prefecture row; only codes starting
                            ' "13" open the Tokyo-municipality group.
                            SeireiCityIndex = -1
                            Kubun = ShokeiKbn.Todofuken             '都道府県処理
                            SeireiCityName = ""

                            If SeireiCityCode.StartsWith("13") Then
                                '都道府県が東京の場合
                                SeireiCityName = "東京都市町村"
                                Kubun = ShokeiKbn.TokyoCity         '東京都市町村(非政令)処理
                            End If

                        End If

                    End If


                    '都道府県コードが異なったら,都道府県の小計を出す
                    If Not TodofukenCode = NullReplace.NStr(.Item("TodofukenCode")) Or finalLine Then

                        ' The prefecture subtotal is printed after any city-level subtotal printed
                        ' above, so a city's subtotal line comes before its prefecture's. On row 0
                        ' the stored code came from this same row, so only the final pass of a
                        ' one-row list gets here. There DataIndex is 1, so the single prefecture
                        ' still gets its subtotal.
                        If DataIndex > 0 Then
                            '小計行出力
                            OutputShokeiRow(report, renban, ShokeiKbn.Todofuken, TodofukenCode, Nothing, -1, gyouBan, denkiKyokyuGyoKbn)
                            renban += 1
                        End If

                        ' Name and seirei list are reloaded for the new prefecture. On the final
                        ' pass this only reloads the last one again.
                        TodofukenCode = NullReplace.NStr(.Item("TodofukenCode"))
                        TodofukenName = Gw.GetTodofukenName(UserContext, TodofukenCode)
                        SeireiCityNames = Gw.GetSeireiCityList(UserContext, TodofukenCode)

                    End If

                    If SeireiCitySyoke Then
                        '政令街の小計のとき
                        SeireiCitySyoke = False
                        ' The first seirei entry whose ShikuchosonName is a prefix of this
                        ' municipality's name wins, and its index is kept for OutputShokeiRow.
                        For k = 0 To SeireiCityNames.Tables(0).Rows.Count - 1
                            If ShikuchosonName.StartsWith(NullReplace.NStr(SeireiCityNames.Tables(0).Rows(k).Item("ShikuchosonName"))) Then
                                SeireiCityName = NullReplace.NStr(SeireiCityNames.Tables(0).Rows(k).Item("ShikuchosonName"))
                                Kubun = ShokeiKbn.Seirei '政令市
                                SeireiCityIndex = k
                                Exit For
                            End If
                        Next
                        ' Raised only when the search leaves the name empty. The user sees the
                        ' municipality name and code first, then the exception aborts the page;
                        ' OutputEdit's Finally still closes the form.
                        If SeireiCityName = "" Then
                            ShowMessage(UserContext, "HTS_Err_SeireiCityName", "1", ShikuchosonName, "2", SeireiCityCode, "", "")
                            Throw New Pap05ArgumentException("電子申告データ抽出中にエラーが発生しました。")
                        End If
                    End If


                    '最後の行で無いときは表示データ明細を出力し,内部データを加算する
                    If Not finalLine Then
                        '明細行出力
                        OutoutDetailRow(report, renban, MeisaiView(DataIndex), gyouBan, denkiKyokyuGyoKbn)    '明細の出力

                        renban += 1

                    End If
                End With

            Next DataIndex

            Return renban
        End Function

        ''' <summary>
        ''' Decides whether layers C, D and E are needed because a value is too wide for the form.
        ''' Money amounts may not exceed 999999, and the person count may not exceed 99999.
        ''' </summary>
        Private Function IsShukushoLayer(ByVal ds As DataSet, meisaiid As Integer, ByVal seizoRows As HtsC10xSeizoData.M_HtsC10xSeizoRow(), ByVal gyouBan As Integer) As Boolean


            Dim MaxKin As Decimal = 999999
            Dim MaxNin As Decimal = 99999

            'HtsC10データセットの作成
            Dim DsC10 As New HtsC10Data
            ' The totals table comes from the caller's DataSet, so the placeholder rows
            ' CheckDataSet merged back are present.
            DsC10.Merge(ds.Tables("M_HtsC10"))

            Return IsOutGakuLengthOther(MaxKin, MaxNin, seizoRows, DsC10, meisaiid, gyouBan)

        End Function

        ''' <summary>
        ''' 関数名：IsOutGakuLengthOther
        ''' 機能　：明細および合計行の各項目が指定サイズ以上の数値かの判定
        '''           合計行は都道府県計と全国計が対象
        ''' 機能　：合計行の項目が指定サイズ以上の数値かの判定
        ''' </summary>
        ''' <param name="limitMaxKin">[IN]項目の限界値</param>
        ''' <returns>[bool]
        ''' true:対象数値の中に指定サイズ以上の項目の存在を表す
        ''' false:指定サイズ未満
        ''' </returns>
        Private Function IsOutGakuLengthOther(ByVal limitMaxKin As Decimal, ByVal limitMaxNin As Decimal, ByVal seizoRows As HtsC10xSeizoData.M_HtsC10xSeizoRow(), ByVal HtsC10 As HtsC10Data, ByVal meisaiid As Integer, ByVal gyouBan As Integer) As Boolean
            Dim SeizoRecard As HtsC10xSeizoData.M_HtsC10xSeizoRow()
            SeizoRecard = seizoRows

            Dim lastRecard As Integer
            ' Checks a window of at most 12 rows from meisaiid. Example: with meisaiid 0, 20 rows
            ' gives indexes 0 to 11, and 5 rows gives 0 to 4. With no rows lastRecard is -1 and
            ' the loop is skipped.
            If meisaiid + 12 <= SeizoRecard.Length Then
                lastRecard = meisaiid + 11
            Else
                lastRecard = SeizoRecard.Length - 1
            End If

            Dim RowNum As Integer

            ' Each test is a strict greater-than, so 999999 passes and 1000000 makes the method
            ' return True at once. NDofukenBunkatsuKijunNin is the only field compared with the
            ' person limit.
            For RowNum = meisaiid To lastRecard

                '明細行の項目チェック
                If NDec(seizoRows(RowNum).NJigyoShotoku800Under) > limitMaxKin Then
                    Return True
                End If
                If NDec(seizoRows(RowNum).NJigyoShotoku800Over) > limitMaxKin Then
                    Return True
                End If

                If NDec(seizoRows(RowNum).NJigyoShotoku) > limitMaxKin Then
                    Return True
                End If

                If NDec(seizoRows(RowNum).NJigyoFukakachi) > limitMaxKin Then
                    Return True
                End If

                If NDec(seizoRows(RowNum).NJigyoShihonkin) > limitMaxKin Then
                    Return True
                End If

                If NDec(seizoRows(RowNum).NJigyoShunyu) > limitMaxKin Then
                    Return True
                End If

                If NDec(seizoRows(RowNum).NDofukenBunkatsuKijunNin) > limitMaxNin Then
                    Return True
                End If

                If NDec(seizoRows(RowNum).NDofukenBunkatsuStandard) > limitMaxKin Then
                    Return True
                End If

            Next

            SeizoRecard = Nothing

            '合計行の項目チェック
            With HtsC10
                ' The totals row is chosen by position, so M_HtsC10 needs a row at index gyouBan.
                ' CheckDataSet guarantees rows 0 and 1 only when the table was empty.
                If NDec(.M_HtsC10(gyouBan).NJigyoShotoku800UnderTotal) > limitMaxKin Then
                    Return True
                End If
                If NDec(.M_HtsC10(gyouBan).NJigyoShotoku800OverTotal) > limitMaxKin Then
                    Return True
                End If

                If NDec(.M_HtsC10(gyouBan).NJigyoShotokuTotal) > limitMaxKin Then
                    Return True
                End If

                If NDec(.M_HtsC10(gyouBan).NJigyoFukakachiTotal) > limitMaxKin Then
                    Return True
                End If

                If NDec(.M_HtsC10(gyouBan).NJigyoShihonkinTotal) > limitMaxKin Then
                    Return True
                End If

                If NDec(.M_HtsC10(gyouBan).NJigyoShunyuTotal) > limitMaxKin Then
                    Return True
                End If

                If NDec(.M_HtsC10(gyouBan).NDofukenBunkatsuStandardTotal) > limitMaxKin Then
                    Return True
                End If
            End With

            ' False only when every checked detail field and every listed total is within its
            ' limit.
            Return False

        End Function

        ''' <summary>
        ''' Loads the four base tables from the output data and writes the form's header block
        ''' through EditDataSetC10. It then keeps the prefecture-split kind in a field and disposes
        ''' of the working datasets.
        ''' </summary>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)

            Dim Common As New CmmKomonsakiInfoData
            Dim htsC10 As New HtsC10Data
            Dim HtsBasic As New HtsBasicInfoData
            Dim htsChiho As New HtsChihoBasicInfoData

            Common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            HtsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            htsC10.Merge(info.Data.Tables("M_HtsC10"))

            Call EditDataSetC10(Report, Common, HtsBasic, htsChiho, htsC10, info, gyouBan, denkiKyokyuGyoKbn)

            ' Row 0 exists because CheckDataSet added one when the chiho table was empty.
            TodofukenBunkatukbn = htsChiho.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn

            Common.Dispose()
            HtsBasic.Dispose()
            htsChiho.Dispose()
            htsC10.Dispose()
        End Sub

        ''' <summary>
        ''' Loads the tables and pads every empty one with a placeholder row keyed by the current
        ''' office and client IDs. Later index reads such as M_HtsBasicInfo(0) and M_HtsC10(gyouBan)
        ''' depend on those rows. The seizo rows go into the shared C10Seizo field instead of a
        ''' local copy.
        ''' </summary>
        Private Sub CheckDataSet(ByVal ds As DataSet)
            't_com_komonsakiinfo
            Dim Common As New CmmKomonsakiInfoData
            Common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            't_basic_info
            Dim HtsBasic As New HtsBasicInfoData
            HtsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
            't_chiho_basic
            Dim htsChiho As New HtsChihoBasicInfoData
            htsChiho.Merge(ds.Tables("M_HtsChihoBasicInfo"))
            't_c10
            Dim HtsC10 As New HtsC10Data
            HtsC10.Merge(ds.Tables("M_HtsC10"))
            ''C10事業所所得金額等内訳
            C10Seizo.Merge(ds.Tables("M_HtsC10xSeizo"))

            If 0 = Common.M_CmmKomonsakiInfo.Count Then
                Dim r = Common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                Common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(r)
            End If

            If 0 = HtsBasic.M_HtsBasicInfo.Count Then
                Dim r = HtsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                HtsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(r)
            End If

            If 0 = htsChiho.M_HtsChihoBasicInfo.Count Then
                Dim r = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(r)
            End If

            If 0 = HtsC10.M_HtsC10.Count Then
                ' An empty totals table gets exactly two rows. Count is read before each add, so
                ' their JigyoYoshikiKbn values are "0" and "1", one per form kind.
                Do While HtsC10.M_HtsC10.Count < 2
                    Dim r = HtsC10.M_HtsC10.NewM_HtsC10Row()
                    r.JimushoID = UserContext.JimushoID
                    r.NaibuID = UserContext.Komonsaki.NaibuID
                    r.JigyoYoshikiKbn = HtsC10.M_HtsC10.Count.ToString()
                    HtsC10.M_HtsC10.AddM_HtsC10Row(r)
                Loop
            End If

            ' The seizo placeholder stays only in C10Seizo. Its ShikuchosonCode is not set here,
            ' so the detail walk skips it.
            If 0 = C10Seizo.M_HtsC10xSeizo.Count Then
                Dim seizoRow = C10Seizo.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow()

                seizoRow.JimushoID = UserContext.JimushoID
                seizoRow.NaibuID = UserContext.Komonsaki.NaibuID
                seizoRow.MeisaiID = 0
                C10Seizo.M_HtsC10xSeizo.AddM_HtsC10xSeizoRow(seizoRow)
            End If

            ' The padded tables are merged back so that EditDataSet, IsShukushoLayer and
            ' OutoutGokeiRow, which read info.Data again, see the placeholder rows.
            ds.Merge(Common.M_CmmKomonsakiInfo)
            ds.Merge(HtsBasic.M_HtsBasicInfo)
            ds.Merge(htsChiho.M_HtsChihoBasicInfo)
            ds.Merge(HtsC10.M_HtsC10)

            Common.Dispose()
            HtsBasic.Dispose()
            htsChiho.Dispose()
            HtsC10.Dispose()

        End Sub

        ''' <summary>
        ''' Prints one source row at line detailid. A row with a name gets name and address; a row
        ''' without one only gets the "(小計)" label. The code and three base amounts then go through
        ''' the common row writer. The other amount fields of the structure stay at their default of
        ''' zero.
        ''' </summary>
        Private Sub OutoutDetailRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowMeisai As DataRowView, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)


            '事業所名等があれば出力
            If rowMeisai("JigyoshoName") IsNot DBNull.Value Then
                ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("0000") & ")", rowMeisai("JigyoshoName"))
                ReportText(report, "WT-ADR-2(" & detailid.ToString("0000") & ")", NStr(rowMeisai("Address")))
            Else
                ReportText(report, "WC-SYOUKEI-(" & detailid.ToString("0000") & ")", "(小計)")
            End If

            Dim CalcValue As calcData

            ' "0" marks a detail line in DEN-SHOKEI-KBN; TotalCalc sets "1" for subtotals.
            CalcValue.shokeikbn = "0"
            CalcValue.den_chiho = NStr(rowMeisai("ShikuchosonCode"))
            ' Each value is formatted with its column's pattern and turned back into a Decimal, so
            ' the amount the row writer gets is whatever that formatting produced.
            CalcValue.jigyoBunkatsuKijunJitsu = NDec(NRSetFormat(rowMeisai("JigyoBunkatsuKijunJitsu"), "###,###", 7, False))
            CalcValue.jigyoBunkatsuKijun = NDec(NRSetFormat(rowMeisai("JigyoBunkatsuKijun"), "##,###,##0", 10, False))
            CalcValue.dofukenBunkatsuKijunNin = NDec(NRSetFormat(rowMeisai("DofukenBunkatsuKijunNin"), "###,##0", 7, False))

            Call OutShokeiRow_2(report, detailid, CalcValue, gyouBan, denkiKyokyuGyoKbn)

        End Sub

        ''' <summary>
        ''' Prints one subtotal line. It picks the code, label and row filter for the group kind,
        ''' sums the matching rows of the current form kind through TotalCalc, then writes the label
        ''' to the address field and the sums through OutShokeiRow_2.
        ''' </summary>
        Private Sub OutputShokeiRow(ByVal Report As EngineBase, ByVal DetailID As Integer, ByVal Kubun As ShokeiKbn, ByVal TodofukenCode As String, ByVal TodofukenSeireiCityInfoList As DataSet, ByVal SeireiCityIndex As Integer, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)

            Dim Gw As New HtsC10DenEditLogicGW                 '委譲クラスのインスタンス
            Dim CalcValue As calcData
            Dim MeisaiView As New DataView(C10Seizo.M_HtsC10xSeizo)                 '集計対象データの抽出

            Dim SeireiCityInfo As DataRow = Nothing
            ' The city entry is read only for a valid index. The detail walk passes Seirei only
            ' after the lookup has set one.
            If SeireiCityIndex >= 0 Then
                SeireiCityInfo = TodofukenSeireiCityInfoList.Tables(0).Rows(SeireiCityIndex)
            End If

            Dim Shokei_Comment_T01_02, Filter As String

            Select Case Kubun
                Case ShokeiKbn.Todofuken
                    ' Prefecture code plus "0000", e.g. "13" gives "130000". Only this kind also
                    ' filters on MeisaiKbn = '1'.
                    CalcValue.den_chiho = TodofukenCode & "0000"
                    Shokei_Comment_T01_02 = "（" & Gw.GetTodofukenName(UserContext, TodofukenCode) & "小計）"
                    Filter = "TodofukenCode = '" & TodofukenCode & "' AND MeisaiKbn = '1'"
                Case ShokeiKbn.Seirei
                    ' ShokeiCode holds dash-separated suffixes. Each becomes one LIKE clause on
                    ' the city code's first three characters plus that suffix. Example: city code
                    ' "141003" with ShokeiCode "1-2" gives LIKE '1411*' OR LIKE '1412*'.
                    Dim s() As String = Split(NStr(SeireiCityInfo("ShokeiCode")), "-")
                    ' The first four code characters plus "000", cut to six: "141003" gives
                    ' "1410000", then "141000".
                    CalcValue.den_chiho = (NStr(SeireiCityInfo("ShikuchosonCode")).Substring(0, 4) & "000").Substring(0, 6)
                    Shokei_Comment_T01_02 = "（" & NStr(SeireiCityInfo("ShikuchosonName")) & "小計）"

                    Filter = "TodofukenCode = '" & TodofukenCode & "' AND ("
                    Dim i As Integer
                    For i = 0 To s.Length - 1
                        If i > 0 Then Filter &= " OR "
                        Filter &= "ShikuchosonCode LIKE '" & NStr(SeireiCityInfo("ShikuchosonCode")).Substring(0, 3) & s(i) & "*'"
                    Next
                    Filter &= ")"
                Case ShokeiKbn.TokyoSpecial
                    ' Fixed codes for the two Tokyo groups: 131999 for special wards and 139999
                    ' for the other municipalities, which the filter below separates by the "131"
                    ' prefix.
                    CalcValue.den_chiho = "131999"
                    Shokei_Comment_T01_02 = "（東京都特別区小計）"
                    Filter = "TodofukenCode = '13' AND ShikuchosonCode LIKE '131*'"
                Case ShokeiKbn.TokyoCity
                    CalcValue.den_chiho = "139999"
                    Shokei_Comment_T01_02 = "（東京都市町村小計）"
                    Filter = "TodofukenCode = '13' AND NOT ( ShikuchosonCode LIKE '131*' )"
            End Select


            MeisaiView.Sort = "ShikuchosonCode"
            ' The form-kind test is appended to every filter, so each subtotal covers only rows of
            ' the page being printed.
            MeisaiView.RowFilter = Filter & " And JigyoYoshikiKbn = '" & gyouBan.ToString() & "'"

            'サマリ行編集に必要なデータ項目を摘出するルーチンを呼ぶ
            CalcValue = TotalCalc(MeisaiView, Kubun = ShokeiKbn.Todofuken, CalcValue)

            '課税標準データ部コメント
            Call ReportText(Report, "WT-ADR-2(" & DetailID.ToString("0000") & ")", Shokei_Comment_T01_02)

            '表示処理
            '全国以外の処理　ここから
            OutShokeiRow_2(Report, DetailID, CalcValue, gyouBan, denkiKyokyuGyoKbn)

        End Sub

        ''' <summary>
        ''' Writes one numbered line, detail or subtotal, from a calcData. Each field name carries
        ''' the four-digit line number. Income-bracket columns appear only for form kind 0. The
        ''' prefecture-split columns appear for kind 0, or for kind 1 when the electricity flag is
        ''' set, matching the totals block.
        ''' </summary>
        Private Sub OutShokeiRow_2(ByVal report As EngineBase, ByVal detailid As Integer, ByVal Calc As calcData, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)

            Call ReportText(report, "DEN-KOKYO-CODE(" & detailid.ToString("0000") & ")", NStr(Calc.den_chiho))
            Call ReportText(report, "DEN-SHOKEI-KBN(" & detailid.ToString("0000") & ")", Calc.shokeikbn)
            Call ReportText(report, "WA-C000-001-KJ-01(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoBunkatsuKijunJitsu, "###,###", 7, False))
            Call ReportText(report, "WA-C060-000-KJ-02(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoBunkatsuKijun, "##,###,##0", 10, False))
            '小計にもデータを出力  
            Call ReportText(report, "WC-KEI-" & detailid.ToString("0000"), "計")
            ' "計" is written and centred in both the plain and "-S" objects of this line.
            report.TextHAlign("WC-KEI-" & detailid.ToString("0000"), Jalnorex.Pap05.Framework.Report.Engine.HAlign.Hcenter)
            report.TextHAlign("WC-KEI-" & detailid.ToString("0000") & "-S", Jalnorex.Pap05.Framework.Report.Engine.HAlign.Hcenter)

            If gyouBan = 0 Then
                Call ReportText(report, "WA-C060-000-KAZEI-34(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoShotoku400Under, "#,###", 5, False))
                Call ReportText(report, "WA-C060-000-KAZEI-35(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoShotoku800Under, "##,###,###", 10, False))
            End If
            ' Both KAZEI-36 and KAZEI-38 receive jigyoShotoku800Over.
            Call ReportText(report, "WA-C060-000-KAZEI-36(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoShotoku800Over, "##,###,###", 10, False))
            Call ReportText(report, "WA-C060-000-KAZEI-38(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoShotoku800Over, "##,###,###", 10, False))

            If gyouBan = 0 Then
                Call ReportText(report, "WA-C060-000-KAZEI-37(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoShotoku, "##,###,###", 10, False))
            End If
            Call ReportText(report, "WA-C060-000-KAZEI-40(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoFukakachi, "##,###,###", 10, False))
            Call ReportText(report, "WA-C060-000-KAZEI-42(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoShihonkin, "##,###,###", 10, False))
            Call ReportText(report, "WA-C060-000-KAZEI-44(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.jigyoShunyu, "##,###,###", 10, False))
            If gyouBan = 0 OrElse (gyouBan = 1 AndAlso denkiKyokyuGyoKbn) Then
                Call ReportText(report, "WA-C060-000-KJ-03(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.dofukenBunkatsuKijunNin, "###,##0", 7, False))
                Call ReportText(report, "WA-C060-000-07(" & detailid.ToString("0000") & ")", NRSetFormat(Calc.dofukenBunkatsuStandard, "##,###,###", 10, False))
            End If

            '全国以外の処理　ここまで


        End Sub

        'まずは都道府県のみ
        Private Function TotalCalc(ByVal MeisaiView As DataView, ByVal TodofukenFlag As Boolean, ByVal Calc As calcData) As calcData

            ' Calc arrives by value with den_chiho already set. The "1" marks the line as a
            ' subtotal in DEN-SHOKEI-KBN.
            Calc.shokeikbn = "1"

            ' A prefecture subtotal adds all eleven amount fields over the filtered rows. Example:
            ' JigyoBunkatsuKijun values 3 and 5 give 8.
            If TodofukenFlag Then
                '都道府県の場合の処理　ここから
                Dim data As DataRowView
                For Each data In MeisaiView
                    Calc.jigyoBunkatsuKijunJitsu += NDec(data("JigyoBunkatsuKijunJitsu"))
                    Calc.jigyoBunkatsuKijun += NDec(data("JigyoBunkatsuKijun"))
                    Calc.jigyoShotoku400Under += NDec(data("JigyoShotoku400Under"))
                    Calc.jigyoShotoku800Under += NDec(data("JigyoShotoku800Under"))
                    Calc.jigyoShotoku800Over += NDec(data("JigyoShotoku800Over"))
                    Calc.jigyoShotoku += NDec(data("JigyoShotoku"))
                    Calc.jigyoFukakachi += NDec(data("JigyoFukakachi"))
                    Calc.jigyoShihonkin += NDec(data("JigyoShihonkin"))
                    Calc.jigyoShunyu += NDec(data("JigyoShunyu"))
                    Calc.dofukenBunkatsuKijunNin += NDec(data("DofukenBunkatsuKijunNin"))
                    Calc.dofukenBunkatsuStandard += NDec(data("DofukenBunkatsuStandard"))
                Next data

                '都道府県の場合の処理　ここまで
                '都道府県以外の処理　ここから
            Else
                ' Seirei and Tokyo subtotals add only the two split-base and two prefecture-split
                ' fields; the income, value-added, capital and revenue fields stay zero.
                Dim data As DataRowView
                For Each data In MeisaiView
                    Calc.jigyoBunkatsuKijunJitsu += NDec(data("JigyoBunkatsuKijunJitsu"))
                    Calc.jigyoBunkatsuKijun += NDec(data("JigyoBunkatsuKijun"))
                    Calc.dofukenBunkatsuKijunNin += NDec(data("DofukenBunkatsuKijunNin"))
                    Calc.dofukenBunkatsuStandard += NDec(data("DofukenBunkatsuStandard"))
                Next data
            End If


            Return Calc              '全国以外の処理　ここまでデータ項目合算
        End Function

        ''' <summary>
        ''' Writes the totals block from the M_HtsC10 row at index gyouBan. It also writes the
        ''' period start and end as eight-digit year, month, day strings for the e-tax fields.
        ''' </summary>
        Private Sub OutoutGokeiRow(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
            Dim HtsC10 As New HtsC10Data
            HtsC10.Merge(info.Data.Tables("M_HtsC10"))

            Dim HtsBasic As New HtsBasicInfoData
            HtsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))

            Dim cmmKomon As New CmmKomonsakiInfoData
            cmmKomon.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            Dim HtsB010 As New HtsB010CommonData
            HtsB010.Merge(info.Data.Tables("M_HtsB010Common"))

            Dim c10 As HtsC10Data.M_HtsC10Row
            Dim FlgGaikeiKazeiKbn As Boolean = HtsBasic.M_HtsBasicInfo(0).GaikeiKazeiKbn

            c10 = HtsC10.M_HtsC10(gyouBan)

            Call ReportText(report, "WA-C100-000-ZB-SU", NRSetFormat(c10.NJigyoBunkatsuKijunTotalUp, "##,###,##0", 10, False))

            If gyouBan = 0 Then
                Call ReportText(report, "WA-C100-000-18", NRSetFormat(c10.NJigyoShotoku400UnderTotal, "#,##0", 5, False))
                Call ReportText(report, "WA-C100-000-19", NRSetFormat(c10.NJigyoShotoku800UnderTotal, "##,###,##0", 10, False))
                Call ReportText(report, "WA-C100-000-21", NRSetFormat(c10.NJigyoShotokuTotal, "##,###,##0", 10, False))
            End If

            ' The two patterns differ only in the last placeholder. Following GetFormatStyle's
            ' convention, a trailing "0" is the zero-visible form, so with JigyoYoshikiKbn "1" and
            ' the GaikeiKazeiKbn flag set, total 20 uses the "#" form.
            If HtsBasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" AndAlso FlgGaikeiKazeiKbn = True Then
                Call ReportText(report, "WA-C100-000-20", NRSetFormat(c10.NJigyoShotoku800OverTotal, "##,###,###", 10, False))
            Else
                Call ReportText(report, "WA-C100-000-20", NRSetFormat(c10.NJigyoShotoku800OverTotal, "##,###,##0", 10, False))
            End If

            Call ReportText(report, "WA-C100-000-22", NRSetFormat(c10.NJigyoFukakachiTotal, "##,###,##0", 10, False))
            Call ReportText(report, "WA-C100-000-23", NRSetFormat(c10.NJigyoShihonkinTotal, "##,###,##0", 10, False))
            Call ReportText(report, "WA-C100-000-24", NRSetFormat(c10.NJigyoShunyuTotal, "##,###,##0", 10, False))

            ' Same condition as in OutShokeiRow_2, so totals and row columns for the prefecture
            ' split appear together.
            If gyouBan = 0 OrElse (gyouBan = 1 AndAlso denkiKyokyuGyoKbn) Then
                Call ReportText(report, "WA-C100-000-D-SU", NRSetFormat(c10.NDofukenBunkatsuKijunNinTotal, "###,##0", 7, False))
                Call ReportText(report, "WA-C100-000-25", NRSetFormat(c10.NDofukenBunkatsuStandardTotal, "##,###,##0", 10, False))
            End If

            '西暦
            Call ReportText(report, "DEN-SEIREKI-ZGYMD", NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            ' Year is padded with "####", month and day with "00", so a one-digit month comes out
            ' as two digits.
            Call ReportText(report, "DEN-SEIREKI-IGYMD", NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

            c10 = Nothing
            HtsC10.Dispose()
        End Sub

        ''' <summary>
        ''' Writes the header block. It shows the mark for form kind 0 or kind 1, the income amounts
        ''' from the totals row, the prefecture tax-base fields, the circle for the split-base kind
        ''' and the split unit.
        ''' </summary>
        Private Sub EditDataSetC10(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal htsBasic As HtsBasicInfoData, ByVal htsChiho As HtsChihoBasicInfoData, ByVal c10 As HtsC10Data, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)

            ' Exactly one of the two form-kind marks is shown, and each "-S" twin follows its
            ' object.
            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            report.Visible("JigyoYoshiki-1go-S", gyouBan = 0)
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)
            report.Visible("JigyoYoshiki-3go-S", gyouBan = 1)

            Dim c10Row As HtsC10Data.M_HtsC10Row
            c10Row = c10.M_HtsC10(gyouBan)

            ' The three income-bracket amounts and their sum exist only on form kind 0.
            If gyouBan = 0 Then
                Call ReportText(report, "Shotoku400UnderGaku", NRSetFormat(c10Row.NShotoku400UnderGaku, "#,###,###,###,###", 19, True))
                Call ReportText(report, "Shotoku800UnderGaku", NRSetFormat(c10Row.NShotoku800UnderGaku, "#,###,###,###,###", 19, True))
                Call ReportText(report, "Shotoku800OverGaku", NRSetFormat(c10Row.NShotoku800OverGaku, "#,###,###,###,###", 19, True))
                Call ReportText(report, "ShotokuTotal", NRSetFormat(c10Row.NShotokuTotal, "#,###,###,###,###", 19, True))
            End If
            Call ReportText(report, "ShotokuKeigenFutekiyoGaku", NRSetFormat(c10Row.NShotokuKeigenFutekiyoGaku, "#,###,###,###,###", 19, True))
            Call ReportText(report, "FukakachiGaku", NRSetFormat(c10Row.NFukakachiGaku, "#,###,###,###,###", 19, True))
            Call ReportText(report, "Shihonkin", NRSetFormat(c10Row.NShihonkin, "#,###,###,###,###", 19, True))
            Call ReportText(report, "Shunyukingaku", NRSetFormat(c10Row.NShunyukingaku, "#,###,###,###,###", 19, True))

            c10Row = Nothing

            Dim tChiho As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
            tChiho = htsChiho.M_HtsChihoBasicInfo(0)

            ' The chiho tax-base fields follow the same kind-0-or-electricity condition as the
            ' prefecture-split columns.
            If gyouBan = 0 OrElse (gyouBan = 1 AndAlso denkiKyokyuGyoKbn) Then
                Call ReportText(report, "WA-C000-000-01-O", NRSetFormat(tChiho.NKazeiStandardShitohitokuZeigaku, "#,###,###,###,###", 19, True))
                Call ReportText(report, "WA-C000-000-01", NRSetFormat(tChiho.NKazeiStandardZeigaku, "#,###,###,###,###", 19, True))
                Call ReportText(report, "KazeiStandardSpecialKojoGaku", NRSetFormat(tChiho.NKazeiStandardSpecialKojoGaku, "#,###,###,###,###", 19, True))
                Call ReportText(report, "WA-C000-000-04", NRSetFormat(tChiho.NKazeiStandardKampuKojoGaku, "#,###,###,###,###", 19, True))
                Call ReportText(report, "WA-C000-000-05", NRSetFormat(tChiho.NKazeiStandardTaishokuNenkinHojinZei, "#,###,###,###,###", 19, True))
                Call ReportText(report, "KazeiStandardHojinSashihikiTotal", NRSetFormat(tChiho.NKazeiStandardHojinSashihikiTotal, "#,###,###,###,###", 19, True))
            End If

            '分割基準区分
            tChiho = Nothing
            '------------------------------------------------------
            Dim baseinfo As HtsBasicInfoData.M_HtsBasicInfoRow
            baseinfo = htsBasic.M_HtsBasicInfo(0)

            ' TekiyoJigyoBunkatsuKijunKbn "0", "1" and "3" each show their own circle. Any other
            ' value, including empty, leaves all circles hidden.
            If NStr(baseinfo.TekiyoJigyoBunkatsuKijunKbn) = "0" Then
                report.Visible("CIRCLE-ZB-KBN-01", True)
                report.Visible("CIRCLE-ZB-KBN-01-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-01", False)
                report.Visible("CIRCLE-ZB-KBN-01-S", False)
            End If

            If NStr(baseinfo.TekiyoJigyoBunkatsuKijunKbn) = "1" Then
                report.Visible("CIRCLE-ZB-KBN-02", True)
                report.Visible("CIRCLE-ZB-KBN-02-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-02", False)
                report.Visible("CIRCLE-ZB-KBN-02-S", False)
            End If
            '売上割合分割方式は廃止
            report.Visible("CIRCLE-ZB-KBN-03", False)
            ' The third circle's plain and "-S" objects are always hidden, whatever the base-info
            ' value.
            report.Visible("CIRCLE-ZB-KBN-03-S", False)

            If NStr(baseinfo.TekiyoJigyoBunkatsuKijunKbn) = "3" Then
                report.Visible("CIRCLE-ZB-KBN-04", True)
                report.Visible("CIRCLE-ZB-KBN-04-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-04", False)
                report.Visible("CIRCLE-ZB-KBN-04-S", False)
            End If

            '分割基準単位
            Call ReportText(report, "WA-C000-000-ZB-TANI", NStr(baseinfo.BunkatsuKijunTani1))
            '----------------------------------------------------------
            baseinfo = Nothing
        End Sub

        ''' <summary>
        ''' Every value goes both to objname and to objname plus "-S". Each field is therefore
        ''' addressed through this helper, not through report.Text directly.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value)

        End Sub
        ''' <summary>
        ''' Replaces the last character of the pattern with "0" when zero should show, or with "#"
        ''' otherwise. Example: "##,###,###" with True gives "##,###,##0". An empty pattern makes
        ''' Substring throw.
        ''' </summary>
        Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
            If (isZeroVisible) Then
                Return formatstring.Substring(0, formatstring.Length - 1) & "0"
            End If
            Return formatstring.Substring(0, formatstring.Length - 1) & "#"
        End Function

#Region "内部変数用の構造体とEnum"
        Private Enum MeisaiShurui
            Detail = 1
            Shokei = 2
        End Enum

        Private Enum ShokeiKbn
            Todofuken = 0
            Seirei = 1
            TokyoSpecial = 2
            TokyoCity = 3
        End Enum

        '行の計算処理用領域
        Private Structure calcData
            ''' <summary>
            ''' Printed in DEN-KOKYO-CODE. It is the municipality code on a detail line and the
            ''' group code built by OutputShokeiRow on a subtotal.
            ''' </summary>
            Public den_chiho As String           '第11号様式地方用 （地方総務局用）項番
            ''' <summary>
            ''' "0" for a detail line, "1" for a subtotal line.
            ''' </summary>
            Public shokeikbn As String
            Public jigyoBunkatsuKijunJitsu As Decimal
            Public jigyoBunkatsuKijun As Decimal
            Public jigyoShotoku400Under As Decimal
            Public jigyoShotoku800Under As Decimal
            Public jigyoShotoku800Over As Decimal
            Public jigyoShotoku As Decimal
            Public jigyoFukakachi As Decimal
            Public jigyoShihonkin As Decimal
            Public jigyoShunyu As Decimal
            Public dofukenBunkatsuKijunNin As Decimal
            Public dofukenBunkatsuStandard As Decimal
        End Structure

        Private Structure resultData
            Public Old_todofukenCode As String           '第11号様式地方用 （地方総務局用）項番
            Public Old_SeireiCode As String
            Public Old_DoubleSeirei As String
            Public Meisai_ID As Integer
            Public ShokeiFlag_todofuken As Boolean
            Public ShokeiFlag_seirei As Boolean
            Public ShokeiFlag_tokyo As Boolean

        End Structure

#End Region

    End Class
End Namespace
