Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

Public Class frmHtsC06RitsuHyojiTokyo

#Region "フォームメソッド"

    ''' <summary>
    ''' 画面固有の初期化処理
    ''' </summary>
    Protected Overrides Sub InitializeForm()
        'シートクリア
        shtZeiritsuKenHojin.MaxMRows = 0
        ' Setting MaxMRows to 0 and then calling InitCell leaves each grid with no rows and no
        ' cell values, so the grids start empty before ShowData runs.
        shtZeiritsuKenHojin.Controller.InitCell()

        shtZeiritsuTokubetsukuKinto.MaxMRows = 0
        shtZeiritsuTokubetsukuKinto.Controller.InitCell()

        shtZeiritsuGaikei.MaxMRows = 0
        shtZeiritsuGaikei.Controller.InitCell()

        shtZeiritsuGaikeiGai.MaxMRows = 0
        shtZeiritsuGaikeiGai.Controller.InitCell()

        lblZeiritsuTokubetsukuKintoJoken.Text = GetKintowariGuideMessage("Todofuken")

    End Sub

    ''' <summary>
    ''' 画面にデータをセット
    ''' </summary>
    Protected Overrides Sub ShowData()

        ' Each loader resets and fills only its own sheet. If one of them throws, the exception
        ' leaves ShowData, the loaders after it do not run, and sheets filled by earlier calls
        ' keep their rows.
        ShowTodofukenHojinZeiritsu()

        ShowTokubetsukuKintowari()

        ShowJigyozeiGaikeiKazeiTaishoGai()

        ShowJigyozeiGaikeiKazeiTaisho()

    End Sub

    ''' <summary>
    ''' 都道府県法人税割の税率データセット
    ''' </summary>
    Private Sub ShowTodofukenHojinZeiritsu()
        Dim intRowCount As Integer
        Dim arrDataRow() As CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojinRow

        Dim shinkokushoDataKenHojin = ShinkokushoInputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin

        'データ作成
        arrDataRow = shinkokushoDataKenHojin.
                            Where(Function(r) r.TodofukenCode.Equals("13")).
                            OrderByDescending(Function(r) r.TokubetsukuKbn).
                            ThenBy(Function(r) r.MeisaiID).ToArray()

        Try
            intRowCount = arrDataRow.Count()

            '再描画をOFF
            shtZeiritsuKenHojin.Redraw = False

            '「シートの保有可能行数」を行う。
            shtZeiritsuKenHojin.MaxMRows = intRowCount
            ' The loop writes exactly intRowCount rows, indexes 0 to intRowCount-1, so the sheet
            ' is sized to that count first. InitCell clears cells left from an earlier fill.
            shtZeiritsuKenHojin.Controller.InitCell()

            Dim rowData As CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojinRow = Nothing

            Dim arrBindData(1)() As Object

            Dim intRowIndex As Integer = 0
            For Each rowData In arrDataRow

                ' The eight cells hold the rate, followed by two conditions of kind name, amount
                ' and range name, joined by the connector name. Code values become display names
                ' through the Get helpers, while rates and amounts are passed as they are. The
                ' second kind uses the Hojinzei variant of the name lookup.
                arrBindData(0) = New Object(7) {rowData.Zeiritsu,
                                             GetTekiyoYokenShurui1Name(rowData.Yoken1Shurui),
                                             rowData.Yoken1Kingaku,
                                             GetTekiyoYokenHanniName(rowData.Yoken1Hani),
                                             GetTekiyoYokenSetsuzokushiName(rowData.YokenSetsuzokushi),
                                             GetTekiyoYokenShurui2NameHojinzei(rowData.Yoken2Shurui),
                                             rowData.Yoken2Kingaku,
                                             GetTekiyoYokenHanniName(rowData.Yoken2Hani)}

                ' ValueBlock receives the jagged array with one inner array per tier. intRowIndex,
                ' not the For Each, tracks the sheet position, so sheet row i shows the i-th
                ' sorted data row.
                shtZeiritsuKenHojin.MRows(intRowIndex).ValueBlock = arrBindData

                intRowIndex += 1

            Next
            rowData = Nothing


        Finally
            ' Redraw is turned back on in Finally, so the sheet does not stay frozen when a lookup
            ' or cell write throws.
            shtZeiritsuKenHojin.Redraw = True

            arrDataRow = Nothing
            shinkokushoDataKenHojin = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' 特別区民税均等割の税率データセット
    ''' </summary>
    Private Sub ShowTokubetsukuKintowari()
        Dim arrMeisaiID() As Integer
        Dim intMeisaiIDCount As Integer
        Dim dataShinkokushoTable As CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKintoDataTable
        ' The keys "1" to "5" map to circled digits. Any other ShihonkinZeiritsuKbn makes the
        ' lookup in the tier loop throw KeyNotFoundException, which leaves through the Finally
        ' below.
        Dim dicShihonkinZeiritsuKbn As Dictionary(Of String, String)

        '資本金税率区分は画面表示では○付き数字に変換する
        dicShihonkinZeiritsuKbn = New Dictionary(Of String, String) From {
            {"1", "①"},
            {"2", "②"},
            {"3", "③"},
            {"4", "④"},
            {"5", "⑤"}
        }

        'データ作成
        dataShinkokushoTable = ShinkokushoInputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto
        arrMeisaiID = dataShinkokushoTable.Select(Function(r) r.MeisaiID).Distinct().ToArray()


        Try
            intMeisaiIDCount = arrMeisaiID.Count()

            '再描画をOFF
            shtZeiritsuTokubetsukuKinto.Redraw = False

            ' The sheet gets one row per distinct MeisaiID, not one per data row.
            shtZeiritsuTokubetsukuKinto.MaxMRows = intMeisaiIDCount
            shtZeiritsuTokubetsukuKinto.Controller.InitCell()


            Dim targetRowDatas() As CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKintoRow = Nothing
            Dim rowData As CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKintoRow = Nothing
            ' Five tiers, indexes 0 to 4, hold one capital band each. A MeisaiID with more than
            ' five rows would overrun this array. The array is recreated for each MeisaiID.
            Dim arrBindData(4)() As Object
            Dim rowDataIndex As Integer
            ' objMeisaiId is the sheet row index, not an ID. It starts at 0 and advances once per
            ' MeisaiID.
            Dim objMeisaiId As Integer = 0
            ' For each MeisaiID the whole table is scanned again for its rows. They are sorted by
            ' ShihonkinZeiritsuKbn, which is a string, so the single characters "1" to "5" sort in
            ' numeric order and become tiers 0 upward.
            For Each meisaiId As Integer In arrMeisaiID

                '処理行のデータを取得
                targetRowDatas = dataShinkokushoTable.Where(Function(r) r.MeisaiID = meisaiId).
                                                          OrderBy(Function(r) r.ShihonkinZeiritsuKbn).
                                                          ToArray()

                ' Without this reset, a MeisaiID with fewer rows would keep the previous
                ' MeisaiID's entries in its unused tiers. For example, an ID with five rows
                ' followed by an ID with two would show tiers 2 to 4 of the first.
                ReDim arrBindData(4)
                rowDataIndex = 0
                For Each rowData In targetRowDatas

                    ' Each tier is the circled capital-rate digit followed by seven amounts copied
                    ' unchanged from the row. For example, Kbn values "3" and "1" give tier 0
                    ' starting with ① and tier 1 starting with ③.
                    arrBindData(rowDataIndex) = New Object(7) {dicShihonkinZeiritsuKbn(rowData.ShihonkinZeiritsuKbn),
                                                               rowData.TokubetsukuShutaru50Over,
                                                               rowData.TokubetsukuShutaru50Under,
                                                               rowData.TokubetsukuJutaru50Over,
                                                               rowData.TokubetsukuJutaru50Under,
                                                               rowData.ShichosonDofukenBun,
                                                               rowData.Shichoson50Over,
                                                               rowData.Shichoson50Under}

                    rowDataIndex += 1
                Next

                ' The whole five-tier block is written to sheet row objMeisaiId at once, after all
                ' rows of that MeisaiID are placed.
                shtZeiritsuTokubetsukuKinto.MRows(objMeisaiId).ValueBlock = arrBindData

                objMeisaiId += 1

            Next
            rowData = Nothing
            targetRowDatas = Nothing


        Finally
            ' Finally restores redraw even if a dictionary lookup or cell write fails partway
            ' through.
            shtZeiritsuTokubetsukuKinto.Redraw = True
            dataShinkokushoTable = Nothing

        End Try


    End Sub
    ''' <summary>
    ''' 事業税の外形標準課税以外の税率データセット
    ''' </summary>
    Private Sub ShowJigyozeiGaikeiKazeiTaishoGai()
        Dim intRowCount As Integer
        Dim arrDataRow() As CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGaiRow

        'データ作成
        Dim shinkokushoDataGaikeiGai = ShinkokushoInputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai

        ' The same "13" filter is applied here, but rows are ordered by MeisaiID alone, with no
        ' TokubetsukuKbn ordering as in ShowTodofukenHojinZeiritsu.
        arrDataRow = shinkokushoDataGaikeiGai.
                            Where(Function(r) r.TodofukenCode.Equals("13")).
                            OrderBy(Function(r) r.MeisaiID).ToArray()

        Try
            intRowCount = arrDataRow.Count()

            '再描画をOFF
            shtZeiritsuGaikeiGai.Redraw = False

            'シート行数設定
            shtZeiritsuGaikeiGai.MaxMRows = intRowCount
            ' The sheet is sized to the filtered row count before any MRows index is written, and
            ' InitCell drops values from an earlier fill.
            shtZeiritsuGaikeiGai.Controller.InitCell()

            Dim rowData As CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGaiRow = Nothing

            Dim arrBindData(1)() As Object

            Dim intRowIndex As Integer = 0
            ' Each data row becomes a two-tier sheet row of sixteen columns. Tier one holds the
            ' nine rate values and then conditions 1 and 2 in columns 9 to 15. Tier two leaves the
            ' nine rate columns Nothing and puts conditions 3 and 4, joined by YokenSetsuzokushi2,
            ' in those same columns so they line up beneath. The second kind uses the Shurui2
            ' Jigyozei lookup, and the fourth uses the Shurui4 one.
            For Each rowData In arrDataRow

                '1段目データ設定
                arrBindData(0) = New Object(15) {rowData.Tokubetsu400Under,
                                                    rowData.Tokubetsu400Over,
                                                    rowData.TokubetsuKeigenFutekiyo,
                                                    rowData.Futsu400Under,
                                                    rowData.Futsu800Under,
                                                    rowData.Futsu800Over,
                                                    rowData.FutsuKeigenFutekiyo,
                                                    rowData.DenkiShotokuwari,
                                                    rowData.DenkiShunyuwari,
                                                    GetTekiyoYokenShurui1Name(rowData.Yoken1Shurui),
                                                    rowData.Yoken1Kingaku,
                                                    GetTekiyoYokenHanniName(rowData.Yoken1Hani),
                                                    GetTekiyoYokenSetsuzokushiName(rowData.YokenSetsuzokushi),
                                                    GetTekiyoYokenShurui2NameJigyozei(rowData.Yoken2Shurui),
                                                    rowData.Yoken2Kingaku,
                                                    GetTekiyoYokenHanniName(rowData.Yoken2Hani)}

                '２段目データ設定
                arrBindData(1) = New Object(15) {Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                GetTekiyoYokenShurui1Name(rowData.Yoken3Shurui),
                                                rowData.Yoken3Kingaku,
                                                GetTekiyoYokenHanniName(rowData.Yoken3Hani),
                                                GetTekiyoYokenSetsuzokushiName(rowData.YokenSetsuzokushi2),
                                                GetTekiyoYokenShurui4NameJigyozei(rowData.Yoken4Shurui),
                                                rowData.Yoken4Kingaku,
                                                GetTekiyoYokenHanniName(rowData.Yoken4Hani)}
                ' Both tiers are written in one assignment at sheet row intRowIndex, which follows
                ' the MeisaiID order.
                shtZeiritsuGaikeiGai.MRows(intRowIndex).ValueBlock = arrBindData

                intRowIndex += 1

            Next
            rowData = Nothing

        Finally
            ' Finally restores redraw whether or not the loop completed.
            shtZeiritsuGaikeiGai.Redraw = True

            arrDataRow = Nothing
            shinkokushoDataGaikeiGai = Nothing

        End Try

    End Sub
    ''' <summary>
    ''' 事業税の外形標準課税対象の税率データセット
    ''' </summary>
    Private Sub ShowJigyozeiGaikeiKazeiTaisho()
        Dim intRowCount As Integer
        Dim arrDataRow() As CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikeiRow

        'データ作成
        Dim shinkokushoDataGaikei = ShinkokushoInputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei

        arrDataRow = shinkokushoDataGaikei.
                            Where(Function(r) r.TodofukenCode.Equals("13")).
                            OrderBy(Function(r) r.MeisaiID).ToArray()

        Try
            intRowCount = arrDataRow.Count()

            '再描画をOFF
            shtZeiritsuGaikei.Redraw = False

            shtZeiritsuGaikei.MaxMRows = intRowCount
            ' MaxMRows is matched to the filtered row count before rows are written by index, and
            ' InitCell clears the previous contents.
            shtZeiritsuGaikei.Controller.InitCell()


            Dim rowData As CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikeiRow = Nothing

            Dim arrBindData(1)() As Object
            Dim intRowIndex As Integer = 0
            ' The two-tier, sixteen-column layout matches ShowJigyozeiGaikeiKazeiTaishoGai. Only
            ' the nine rate columns of tier one hold different fields, and the condition columns 9
            ' to 15 are built the same way on both tiers.
            For Each rowData In arrDataRow

                '1段目データ設定
                arrBindData(0) = New Object(15) {rowData.Shotokuwari400Under,
                                                    rowData.Shotokuwari800Under,
                                                    rowData.Shotokuwari800Over,
                                                    rowData.ShotokuwariKeigenFutekiyo,
                                                    rowData.Fukakachiwari,
                                                    rowData.Shihonwari,
                                                    rowData.DenkiFukakachiwari,
                                                    rowData.DenkiShihonwari,
                                                    rowData.DenkiShunyuwari,
                                                    GetTekiyoYokenShurui1Name(rowData.Yoken1Shurui),
                                                    rowData.Yoken1Kingaku,
                                                    GetTekiyoYokenHanniName(rowData.Yoken1Hani),
                                                    GetTekiyoYokenSetsuzokushiName(rowData.YokenSetsuzokushi),
                                                    GetTekiyoYokenShurui2NameJigyozei(rowData.Yoken2Shurui),
                                                    rowData.Yoken2Kingaku,
                                                    GetTekiyoYokenHanniName(rowData.Yoken2Hani)}

                '２段目データ設定
                arrBindData(1) = New Object(15) {Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                Nothing,
                                                GetTekiyoYokenShurui1Name(rowData.Yoken3Shurui),
                                                rowData.Yoken3Kingaku,
                                                GetTekiyoYokenHanniName(rowData.Yoken3Hani),
                                                GetTekiyoYokenSetsuzokushiName(rowData.YokenSetsuzokushi2),
                                                GetTekiyoYokenShurui4NameJigyozei(rowData.Yoken4Shurui),
                                                rowData.Yoken4Kingaku,
                                                GetTekiyoYokenHanniName(rowData.Yoken4Hani)}
                ' The sheet row index is kept separately from the loop, so rows appear in the
                ' sorted order.
                shtZeiritsuGaikei.MRows(intRowIndex).ValueBlock = arrBindData

                intRowIndex += 1

            Next
            rowData = Nothing

        Finally
            ' Finally restores redraw even when a name lookup or cell write throws during the
            ' loop.
            shtZeiritsuGaikei.Redraw = True

        End Try

        arrDataRow = Nothing
        shinkokushoDataGaikei = Nothing


    End Sub

#End Region

End Class
