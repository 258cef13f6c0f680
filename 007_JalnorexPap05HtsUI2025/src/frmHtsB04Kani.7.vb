' Moves figures between this form's header text boxes, its two detail sheets shtKasan and
' shtGensan, and the ShinkokushoInputData dataset, and also drives the server-side calculation and
' the function-key labels. The SetDataB04x…Meisai methods copy dataset rows into sheet columns 1
' and 3 to 7. GetData reads the header first and then both sheets back, rebuilding each detail
' table from scratch. CalcBeppyoHtsB04x01 chains GetData(False), the HtsB04CalcLogicGW call,
' HtsCommon.SetCalcData and SetData(False), so the screen is saved before the calculation and
' refreshed after it. ShinkokushoInputData, UserContext and UclBaseFunction are the state these
' steps share.
#Region "Imports"

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

#End Region

Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

#Region "非同期処理時キーコントロール用メソッド"

    ''' <summary>
    ''' 画面に値をセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB04xKasanMeisai(ByVal isPageSelect As Boolean)

        ' Repainting is held off while every row is written and turned back on at the end, so the
        ' sheet is drawn once rather than once per cell.
        Me.shtKasan.Redraw = False

        '現在のシートの位置を取得する
        Me.shtKasan.KeyAction(KeyAction.CurrentCell)

        'シートをクリアし、必要な行数を確保する
        If isPageSelect = True Then
            ' On a page selection the old contents of columns 0 to 7 are wiped over every row, so
            ' a page with fewer dataset rows than the sheet leaves its extra rows blank; cell
            ' formatting stays because only data is cleared.
            Me.shtKasan.Clear(New Range(0, 0, 7, Me.shtKasan.MaxRows - 1), DataTransferMode.DataOnly)
            ' The sheet only grows here and is never shrunk: with 12 dataset rows and 10 sheet
            ' rows MaxRows becomes 12, while with 5 dataset rows it stays at 10.
            If Me.shtKasan.MaxRows < ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count Then
                Me.shtKasan.MaxRows = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count
                For First As Integer = 10 To Me.shtKasan.MaxRows - 1
                    ' Every row from index 10 to the new last row gets the cell block copied from
                    ' the top of the sheet and the height of row 0, so it matches the existing
                    ' rows; growing from 10 to 12 rows sets up rows 10 and 11.
                    Me.shtKasan.Copy(New Range(0, 0, Me.shtKasan.MaxColumns - 1, 1), New Position(0, First), DataTransferMode.CellBlock)
                    Me.shtKasan.Rows(First).Height = Me.shtKasan.Rows(0).Height
                Next

                ' The controller is re-initialised only when the row count changed, after the
                ' copied rows are in place.
                Me.shtKasan.Controller.InitCell()

            End If
        End If

        ' Dataset row idxRow goes to sheet row idxRow, so dataset order is screen order; when
        ' isPageSelect is False nothing was cleared, and sheet rows past the dataset count keep
        ' whatever they held.
        For idxRow As Integer = 0 To ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count - 1
            Dim rowData As Jalnorex.Pap05.Hts.Data2025.HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow
            rowData = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(idxRow)
            '画面項目：NKasanMeisaiKbn（加算明細区分）列：1
            Call HtsCommon.SetNValue(Me.shtKasan, New Position(1, idxRow), rowData.NKasanMeisaiKbn)

            '画面項目：NKasanMeisaiSogaku（加算明細総額）列：3
            Call HtsCommon.SetNValue(Me.shtKasan, New Position(3, idxRow), rowData.NKasanMeisaiSogaku)

            '画面項目：NKasanMeisaiRyuho（加算明細留保）列：4
            Call HtsCommon.SetNValue(Me.shtKasan, New Position(4, idxRow), rowData.NKasanMeisaiRyuho)

            '画面項目：KasanMeisaiShagaiKbn（外書区分）列：5
            Me.shtKasan(5, idxRow).Text = rowData.KasanMeisaiShagaiKbn

            ' データセットの値が""の場合はシートの値をNothingにし、
            ' "" → 0 → "" という意図しない遷移を防ぐ
            If rowData.KasanMeisaiShagaiKbn = "" Then
                Me.shtKasan(5, idxRow).Value = Nothing
            End If

            '画面項目：NKasanMeisaiShagaiKingaku（外書金額）列：6
            Call HtsCommon.SetNValue(Me.shtKasan, New Position(6, idxRow), rowData.NKasanMeisaiShagaiKingaku)

            '画面項目：NKasanMeisaiTenkiKbn（転記）列：7
            Call HtsCommon.SetNValue(Me.shtKasan, New Position(7, idxRow), rowData.NKasanMeisaiTenkiKbn)

            rowData = Nothing
        Next

        Me.shtKasan.Redraw = True

        Me.shtKasan.KeyAction(KeyAction.CurrentCell)
    End Sub

    ''' <summary>
    ''' 画面に値をセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB04xGenzanMeisai(ByVal isPageSelect As Boolean)

        ' Same steps as the addition sheet above, applied to shtGensan and the
        ' M_HtsB04GenzanMeisai table; the two methods differ only in sheet, table and field names.
        Me.shtGensan.Redraw = False

        '現在のシートの位置を取得する
        Me.shtGensan.KeyAction(KeyAction.CurrentCell)

        'シートをクリアし、必要な行数を確保する
        If isPageSelect = True Then
            Me.shtGensan.Clear(New Range(0, 0, 7, Me.shtGensan.MaxRows - 1), DataTransferMode.DataOnly)
            If Me.shtGensan.MaxRows < ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count Then
                Me.shtGensan.MaxRows = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count
                For First As Integer = 10 To Me.shtGensan.MaxRows - 1
                    Me.shtGensan.Copy(New Range(0, 0, Me.shtGensan.MaxColumns - 1, 1), New Position(0, First), DataTransferMode.CellBlock)
                    Me.shtGensan.Rows(First).Height = Me.shtGensan.Rows(0).Height
                Next

                Me.shtGensan.Controller.InitCell()

            End If
        End If

        For idxRow As Integer = 0 To ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1
            Dim rowData As Jalnorex.Pap05.Hts.Data2025.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow
            rowData = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(idxRow)
            '画面項目：NGenzanMeisaiKbn（減算明細区分）列：1
            Call HtsCommon.SetNValue(Me.shtGensan, New Position(1, idxRow), rowData.NGenzanMeisaiKbn)

            '画面項目：NGenzanMeisaiSogaku（減算明細総額）列：3
            Call HtsCommon.SetNValue(Me.shtGensan, New Position(3, idxRow), rowData.NGenzanMeisaiSogaku)

            '画面項目：NGenzanMeisaiRyuho（減算明細留保）列：4
            Call HtsCommon.SetNValue(Me.shtGensan, New Position(4, idxRow), rowData.NGenzanMeisaiRyuho)

            '画面項目：GenzanMeisaiShagaiKbn（外書区分）列：5
            Me.shtGensan(5, idxRow).Text = rowData.GenzanMeisaiShagaiKbn

            ' データセットの値が""の場合はシートの値をNothingにし、
            ' "" → 0 → "" という意図しない遷移を防ぐ
            If rowData.GenzanMeisaiShagaiKbn = "" Then
                Me.shtGensan(5, idxRow).Value = Nothing
            End If

            '画面項目：NGenzanMeisaiShagaiKingaku（外書金額）列：6
            Call HtsCommon.SetNValue(Me.shtGensan, New Position(6, idxRow), rowData.NGenzanMeisaiShagaiKingaku)

            '画面項目：NGenzanMeisaiTenkiKbn（転記）列：7
            Call HtsCommon.SetNValue(Me.shtGensan, New Position(7, idxRow), rowData.NGenzanMeisaiTenkiKbn)

            rowData = Nothing
        Next

        Me.shtGensan.Redraw = True

        Me.shtGensan.KeyAction(KeyAction.CurrentCell)
    End Sub

    ''' <summary>
    ''' 画面からデータを取得する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        '画面セッティングデータ時はデータを取得する処理をスキップ
        If IsSettingData = True Then
            ' While IsSettingData is True the controls are still being filled, so reading them
            ' back now would store half-written values; the dataset is left as it is.
            Exit Sub
        End If

        ' The header row is read first, then the addition and subtraction sheets; each detail read
        ' clears its table and rebuilds it from the sheet, and isPageSelect decides whether blank
        ' rows are kept.
        Call GetDataB04x()
        Call GetDataB04xKasanMeisai(isPageSelect)
        Call GetDataB04xGenzanMeisai(isPageSelect)
    End Sub

    ''' <summary>
    ''' 画面からデータを取得する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB04x()

        'データセット準備 
        Dim RowData As Jalnorex.Pap05.Hts.Data2025.HtsB04Data.M_HtsB04Row

        'データセットが未生成時に新規行追加
        If Me.ShinkokushoInputData.HtsB04Data.M_HtsB04.Count = 0 Then
            ' The single header row is created only when the table is empty; its key fields come
            ' from UserContext and five outer-note label fields get starting texts, which are not
            ' set again when an existing row is reused.
            RowData = Me.ShinkokushoInputData.HtsB04Data.M_HtsB04.NewM_HtsB04Row()
            '新規行の初期値をセット
            RowData.JimushoID = UserContext.JimushoID
            RowData.NaibuID = UserContext.Komonsaki.NaibuID
            RowData.SonkinSannyuFutaizeiShagaiKbn = "その他"
            RowData.KasanJiyoTotalShagaiKbn = "外　※"
            RowData.KasanTotalShagaiKbn = "外　※"
            RowData.GenzanJiyoTotalShagaiKbn = "外　※"
            RowData.KariTotalShagaiKbn = "外　※"
        Else
            ' Only the first row is ever read or written, so the table is treated as holding one
            ' header row.
            RowData = Me.ShinkokushoInputData.HtsB04Data.M_HtsB04(0)
        End If

        With RowData
            'データセットへセットする

            '注意）
            '【主キー】へはセットしないこと。

            '基本的に ｐｇへの追加仕様はなし
            'ただし、検索等の検索キーとなるような項目がある場合（Where句に使っているキー項目）はデータセットの主キーにしてください。
            '（複合キーの場合でも主キーにする。）

            '【外部キー】へのセット
            'ＰＧ上に外部キーがない場合、省略可能。
            '外部キーとは Ｐｇ上において、他テーブルをリレーションしている場合に、該当のキーとなる項目をそう呼ぶ。

            '【その他の項目】へのセット

            '画面項目：NTokiriekiNozeiJuto
            .NTokiriekiNozeiJuto = HtsCommon.GetNValue(Me.txtNozeiJutoKin)
            '画面項目：NTokiriekiSogaku
            .NTokiriekiSogaku = HtsCommon.GetNValue(Me.txtTokiRiekiKessonGaku1)
            '画面項目：NTokiriekiShagaiHaito
            .NTokiriekiShagaiHaito = HtsCommon.GetNValue(Me.txtTokiRiekiKessonHaito)
            '画面項目：NTokiriekiShagaiOther
            .NTokiriekiShagaiOther = HtsCommon.GetNValue(Me.txtTokiRiekiKessonOther)
            '画面項目：NShokyakuChokagakuRyuho
            .NShokyakuChokagakuRyuho = HtsCommon.GetNValue(Me.txtKasanShokyakuChokagaku2)
            '画面項目：NSonkinFusannyuYakuinKyuyoShagaiKingaku
            .NSonkinFusannyuYakuinKyuyoShagaiKingaku = HtsCommon.GetNValue(Me.txtYakuinKyuyoFusannyugaku3)
            '画面項目：NTokininnyoGenkashokyakugakuRyuho
            .NTokininnyoGenkashokyakugakuRyuho = HtsCommon.GetNValue(Me.txtGensanNinyoGaku2)
            '画面項目：NEkikinFusannyuForeignShagaiKingaku
            .NEkikinFusannyuForeignShagaiKingaku = HtsCommon.GetNValue(Me.txtGensanForeign3)
            '画面項目：NEkikinFusannyuJuzoShagaiKingaku
            .NEkikinFusannyuJuzoShagaiKingaku = HtsCommon.GetNValue(Me.txtGensanJuzo3)
            '画面項目：NEkikinFusannyuTekikakuGenbutsuShagaiKingaku
            .NEkikinFusannyuTekikakuGenbutsuShagaiKingaku = HtsCommon.GetNValue(Me.txtGensanTekikakuGenbutsu3)
            '画面項目：NHojinZeiChukanKampuRyuho
            .NHojinZeiChukanKampuRyuho = HtsCommon.GetNValue(Me.txtGensanKagonoKanpuKin2)
            '画面項目：NKurimodoshiKampuShagaiKingaku
            .NKurimodoshiKampuShagaiKingaku = HtsCommon.GetNValue(Me.txtGensanKurimodoshiKanpuKin3)
            '画面項目：NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku
            .NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku = HtsCommon.GetNValue(Me.txtKanrenshaShiharaiRishiSonkinFusannyu3)
            '画面項目：NChokaRishiSonkinSannyuShagaiKingaku
            .NChokaRishiSonkinSannyuShagaiKingaku = HtsCommon.GetNValue(Me.txtChokaRishiSonkinSannyu3)

            '画面項目：NKojoShotokuZeiShagaiKingaku（控除所得税額）
            .NKojoShotokuZeiShagaiKingaku = HtsCommon.GetNValue(Me.txtKojoShotokuZei3)
            '画面項目：KojoShotokuZeiShagaiKingakuKbn（控除所得税額区分）
            .KojoShotokuZeiShagaiKingakuKbn = Me.txtKojoShotokuZei3.IsOverWrite()

            '画面項目：NKojoForeignHojinZeiShagaiKingaku
            .NKojoForeignHojinZeiShagaiKingaku = HtsCommon.GetNValue(Me.txtGaikokuHojinZei3)
            '画面項目：KojoForeignHojinZeiShagaiKingakuKbn
            .KojoForeignHojinZeiShagaiKingakuKbn = Me.txtGaikokuHojinZei3.IsOverWrite()

            '画面項目：NForeignShotokuZeiShagaiKingaku
            .NForeignShotokuZeiShagaiKingaku = HtsCommon.GetNValue(Me.txtForeignShotokuZeiShagaiKingaku)

            '画面項目：NSonkinSannyuKumiaiSonshitsugakuRyuho
            .NSonkinSannyuKumiaiSonshitsugakuRyuho = HtsCommon.GetNValue(Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho)
            '画面項目：NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku
            .NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku = HtsCommon.GetNValue(Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku)
            '画面項目：ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn
            .ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn = Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.IsOverWrite()
            '画面項目：NItenShisanJotoRiekiShagaiKingaku（移転資産譲渡利益額）
            .NItenShisanJotoRiekiShagaiKingaku = HtsCommon.GetNValue(Me.txtItenShisanJoto3)

            '画面項目：NSashihikiTotalShagaiKingakuSotogaki（差引計）
            .SashihikiTotalShagaiKingakuSotogakiKbn = Me.txtSashihikiKei3.IsOverWrite()
            ' The amount is stored next to the IsOverWrite flag set just above, so the dataset
            ' keeps both the figure and the text box's overwrite state; the same pairing is used
            ' for the income amount fields below.
            .NSashihikiTotalShagaiKingakuSotogaki = HtsCommon.GetNValue(Me.txtSashihikiKei3)
            '画面項目：NSashihikiTotalShagaiKingaku（差引計）
            .SashihikiTotalShagaiKingakuKbn = Me.txtSashihikiKei32.IsOverWrite()
            .NSashihikiTotalShagaiKingaku = HtsCommon.GetNValue(Me.txtSashihikiKei32)
            '画面項目：NSonkinSannyuZanyoZaisanRyuho
            .NSonkinSannyuZanyoZaisanRyuho = HtsCommon.GetNValue(Me.txtZanyoZaisan2)

            '画面項目：NShotokuKingakuShagaiKingakuSotogaki（所得金額又は欠損金額）
            .ShotokuKingakuShagaiKingakuSotogakiKbn = Me.txtShotokuKessonGaku31.IsOverWrite()
            .NShotokuKingakuShagaiKingakuSotogaki = HtsCommon.GetNValue(Me.txtShotokuKessonGaku31)
            '画面項目：NShotokuKingakuShagaiKingaku（所得金額又は欠損金額）
            .ShotokuKingakuShagaiKingakuiKbn = Me.txtShotokuKessonGaku32.IsOverWrite()
            .NShotokuKingakuShagaiKingaku = HtsCommon.GetNValue(Me.txtShotokuKessonGaku32)

        End With

        'データが存在しない場合のみデータセットに追加
        If Me.ShinkokushoInputData.HtsB04Data.M_HtsB04.Count = 0 Then
            ' A row taken from index 0 was edited in place and is already in the table, so only a
            ' newly created row is added; the count is still 0 here because NewM_HtsB04Row only
            ' creates the row without adding it.
            Me.ShinkokushoInputData.HtsB04Data.M_HtsB04.AddM_HtsB04Row(RowData)
        End If

        RowData = Nothing

    End Sub

    ''' <summary>
    ''' 画面からデータを取得する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB04xKasanMeisai(ByVal isPageSelect As Boolean)

        '2009-94996 Add Start
        Dim currentInputRow As Integer                    'セット中の入力対象行　※0スタートです。
        Dim lastInputRow As Integer                       '入力済みの入力行数
        '2009-94996 Add End

        lastInputRow = Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count - 1

        'インプットデータセット初期化
        Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Clear()

        '現在のシートの位置を取得する
        Me.shtKasan.KeyAction(KeyAction.CurrentCell)

        '2009-94996 Add Start
        currentInputRow = 0
        '2009-94996 Add End
        Dim RowData As Jalnorex.Pap05.Hts.Data2025.HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow
        ' Every sheet row is visited, so after the Clear above the table holds at most MaxRows
        ' rows, whatever it held before.
        For idxRow As Integer = 0 To (Me.shtKasan.MaxRows - 1) Step 1
            ' When isPageSelect is False every row is saved, blanks included, so sheet and table
            ' keep the same row count; when True, rows with no value in column 1 are dropped.
            ' Example: with 10 sheet rows and data only in rows 0 and 3, a page selection saves 2
            ' rows and a calculation call saves 10.
            If isPageSelect = False OrElse Me.IsBlankRowKasan(idxRow) = False Then
                'データセットに新規行を作成
                RowData = Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow()

                With RowData
                    'データセットへセットする

                    '注意）
                    '【主キー】へはセットしないこと。

                    '基本的に ｐｇへの追加仕様はなし
                    'ただし、検索等の検索キーとなるような項目がある場合（Where句に使っているキー項目）はデータセットの主キーにしてください。
                    '（複合キーの場合でも主キーにする。）

                    '外部キーとは Ｐｇ上において、他テーブルをリレーションしている場合に、該当のキーとなる項目をそう呼ぶ。

                    '【その他の項目】へのセット

                    .JimushoID = UserContext.JimushoID
                    ' Key fields and the update stamp come from UserContext and the clock.
                    ' KasanMeisaiID is currentInputRow, which counts only saved rows, so in the
                    ' example above rows 0 and 3 get IDs 0 and 1; IDs have no gaps and need not
                    ' equal the sheet row.
                    .NaibuID = UserContext.Komonsaki.NaibuID
                    '連番をセット
                    .KasanMeisaiID = currentInputRow
                    .LastUpdateUserID = UserContext.User.UserID
                    .LastUpdateTime = Now()
                    '項目のセット
                    '画面項目：NKasanMeisaiKbn（加算明細区分）列：1
                    .NKasanMeisaiKbn = HtsCommon.GetNValue(Me.shtKasan, New Position(1, idxRow))
                    '画面項目：NKasanMeisaiSogaku（加算明細総額）列：3
                    .NKasanMeisaiSogaku = HtsCommon.GetNValue(Me.shtKasan, New Position(3, idxRow))
                    '画面項目：NKasanMeisaiRyuho（加算明細留保）列：4
                    .NKasanMeisaiRyuho = HtsCommon.GetNValue(Me.shtKasan, New Position(4, idxRow))
                    '画面項目：NKasanMeisaiShagaiKbn（外書区分）列：5
                    '***** 2022/02/14 仕様変更注意
                    Dim str As String
                    '画面の区分の文字列を取得する。
                    str = Me.shtKasan(5, idxRow).Text

                    If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str) > 6 Then
                        '画面に6バイトにカットした文字列をセット
                        Me.shtKasan(5, idxRow).Text = Jalnorex.Pap05.Framework.Library.Strings.MidB(str, 1, 6)
                        'データセットの書込対象項目に6バイトにカットした文字列を格納する
                        .NKasanMeisaiShagaiKbn = Jalnorex.Pap05.Framework.Library.Strings.MidB(str, 1, 6)
                    Else
                        'データセットの書込対象項目に画面をそのままセット
                        .NKasanMeisaiShagaiKbn = Me.shtKasan(5, idxRow).Text
                    End If
                    '***** 2022/02/14 仕様変更注意

                    '画面項目：NKasanMeisaiShagaiKingaku（外書金額）列：6
                    .NKasanMeisaiShagaiKingaku = HtsCommon.GetNValue(Me.shtKasan, New Position(6, idxRow))
                    '画面項目：NKasanMeisaiTenkiKbn（転記）列：7
                    .NKasanMeisaiTenkiKbn = IsTenkiRow(idxRow, False)

                End With

                ' Rows are added in sheet order, so table order matches screen order once blank
                ' rows are removed.
                Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.AddM_HtsB04KasanMeisaiRow(RowData)

                '2009-94996 Mod Start
                currentInputRow = currentInputRow + 1
                '2009-94996 Mod End
            End If
        Next

        RowData = Nothing

    End Sub

    ''' <summary>
    ''' A row counts as blank by column 1 alone, the category column; figures typed in columns 3 to
    ''' 7 with no category still make the row blank, so a page selection drops them.
    ''' </summary>
    Private Function IsBlankRowKasan(ByVal row As Integer) As Boolean
        Return (Me.shtKasan(1, row).Value Is Nothing)
    End Function

    ''' <summary>
    ''' 画面からデータを取得する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB04xGenzanMeisai(ByVal isPageSelect As Boolean)

        '2009-94996 Add Start
        Dim currentInputRow As Integer                    'セット中の入力対象行　※0スタートです。
        Dim lastInputRow As Integer                       '入力済みの入力行数
        '2009-94996 Add End

        lastInputRow = Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1

        'インプットデータセット初期化
        Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Clear()

        '現在のシートの位置を取得する
        Me.shtGensan.KeyAction(KeyAction.CurrentCell)

        '2009-94996 Add Start
        currentInputRow = 0
        '2009-94996 Add End
        Dim RowData As Jalnorex.Pap05.Hts.Data2025.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow
        For idxRow As Integer = 0 To (Me.shtGensan.MaxRows - 1) Step 1
            ' Same rebuild and blank-row rule as the addition sheet, using IsBlankRowGensan and
            ' GenzanMeisaiID; IsTenkiRow gets True as its second argument for shtGensan and False
            ' for shtKasan, both here and in EnabledFunction.
            If isPageSelect = False OrElse Me.IsBlankRowGensan(idxRow) = False Then
                'データセットに新規行を作成
                RowData = Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow()

                With RowData
                    'データセットへセットする

                    '注意）
                    '【主キー】へはセットしないこと。

                    '基本的に ｐｇへの追加仕様はなし
                    'ただし、検索等の検索キーとなるような項目がある場合（Where句に使っているキー項目）はデータセットの主キーにしてください。
                    '（複合キーの場合でも主キーにする。）

                    '外部キーとは Ｐｇ上において、他テーブルをリレーションしている場合に、該当のキーとなる項目をそう呼ぶ。

                    '【その他の項目】へのセット

                    .JimushoID = UserContext.JimushoID
                    .NaibuID = UserContext.Komonsaki.NaibuID
                    '2009-94996 Mod Start
                    .LastUpdateUserID = UserContext.User.UserID
                    .LastUpdateTime = Now
                    '連番をセット
                    .GenzanMeisaiID = currentInputRow
                    '2009-94996 Mod End

                    '項目のセット
                    '画面項目：NGenzanMeisaiKbn（減算明細区分）列：1
                    .NGenzanMeisaiKbn = HtsCommon.GetNValue(Me.shtGensan, New Position(1, idxRow))
                    '画面項目：NGenzanMeisaiSogaku（減算明細総額）列：3
                    .NGenzanMeisaiSogaku = HtsCommon.GetNValue(Me.shtGensan, New Position(3, idxRow))
                    '画面項目：NGenzanMeisaiRyuho（減算明細留保）列：4
                    .NGenzanMeisaiRyuho = HtsCommon.GetNValue(Me.shtGensan, New Position(4, idxRow))


                    '画面項目：NGenzanMeisaiShagaiKbn（外書区分）列：5
                    '***** 2022/02/14 仕様変更注意
                    Dim str As String
                    '画面の区分の文字列を取得する。
                    str = Me.shtGensan(5, idxRow).Text

                    ' Same 6-byte Shift_JIS limit as on the addition sheet, with the cut text
                    ' written back to the cell as well.
                    If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str) > 6 Then
                        '画面に6バイトにカットした文字列をセット
                        Me.shtGensan(5, idxRow).Text = Jalnorex.Pap05.Framework.Library.Strings.MidB(str, 1, 6)
                        'データセットの書込対象項目に6バイトにカットした文字列を格納する
                        .NGenzanMeisaiShagaiKbn = Jalnorex.Pap05.Framework.Library.Strings.MidB(str, 1, 6)
                    Else
                        'データセットの書込対象項目に画面をそのままセット
                        .NGenzanMeisaiShagaiKbn = Me.shtGensan(5, idxRow).Text
                    End If
                    '***** 2022/02/14 仕様変更注意

                    '画面項目：NGenzanMeisaiShagaiKingaku（外書金額）列：6
                    .NGenzanMeisaiShagaiKingaku = HtsCommon.GetNValue(Me.shtGensan, New Position(6, idxRow))
                    '画面項目：NGenzanMeisaiTenkiKbn（転記）列：7
                    .NGenzanMeisaiTenkiKbn = IsTenkiRow(idxRow, True)
                End With

                Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.AddM_HtsB04GenzanMeisaiRow(RowData)

                '2009-94996 Mod Start
                currentInputRow = currentInputRow + 1
                '2009-94996 Mod End
            End If
        Next

        RowData = Nothing

    End Sub

    ''' <summary>
    ''' Blank means column 1 of shtGensan holds no value, the same rule as for the addition sheet.
    ''' </summary>
    Private Function IsBlankRowGensan(ByVal row As Integer) As Boolean
        Return (Me.shtGensan(1, row).Value Is Nothing)
    End Function


    ''' <summary>
    ''' Runs the full calculation round trip: screen to dataset, dataset to HtsB04CalcLogicGW,
    ''' results back into the dataset, and dataset back to the screen.
    ''' </summary>
    Private Sub CalcBeppyoHtsB04x01()
        Dim calcLogic As HtsB04CalcLogicGW

        calcLogic = New HtsB04CalcLogicGW()

        '別表4の計算
        '２００９－９４９９６　START
        '計算処理前にデータセットの情報を最新化する。
        Call GetData(False)
        '２００９－９４９９６　END
        Dim ds As New DataSet()

        ' GetData(False) just above keeps blank sheet rows, so the detail tables sent here have
        ' one row per sheet row; the dataset is converted with HtsCommon.ToDataSetShinkokushoData,
        ' and the returned DataSet replaces the one created on the line before.
        ds = calcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        ' SetCalcData merges the results into ShinkokushoInputData, and SetData(False) then
        ' refreshes the screen from it.
        Call HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        'DBの計算結果をフォームに反映
        '２００９－９４９９６　START
        Call SetData(False)
        '２００９－９４９９６　END

        ds.Dispose()
        ds = Nothing

        calcLogic = Nothing
    End Sub

    ''' <summary>
    ''' Unlike CalcBeppyoHtsB04x01, this neither reads the screen first nor refreshes it afterwards.
    ''' It sends ShinkokushoInputData as it stands to CalcControl and only merges the result into
    ''' the dataset, so a caller that needs current input or visible results must call GetData or
    ''' SetData itself.
    ''' </summary>
    Private Sub CalcControlHtsB04x01()
        Dim calcLogic As HtsB04CalcLogicGW

        calcLogic = New HtsB04CalcLogicGW()

        'コントロール計算
        Dim ds As New DataSet()

        ds = calcLogic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        Call HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        ds.Dispose()
        ds = Nothing

        calcLogic = Nothing
    End Sub
#End Region

#Region "行追加/挿入制御"
    ''' <summary>
    ''' ファンクションキーの使用可能不可設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()

        ' isTenki stays False when neither detail sheet has focus, so the row delete and row copy
        ' keys are then enabled.
        Dim isTenki As Boolean = False

        If Me.ActiveControl.Name = Me.shtKasan.Name Then
            isTenki = IsTenkiRow(Me.shtKasan.ActivePosition.Row, False)
        ElseIf Me.ActiveControl.Name = Me.shtGensan.Name Then
            isTenki = IsTenkiRow(Me.shtGensan.ActivePosition.Row, True)
        End If

        'UclBaseFunctionがNothingならファンクションの使用可能文字列の制御を行わない
        If IsNothing(Me.UclBaseFunction) = False Then
            ' Row add and insert, and detail forward and back, are labelled and enabled whichever
            ' row is active.
            Me.UclBaseFunction.F6KeyText = "行追加"
            Me.UclBaseFunction.F6Enabled = True
            Me.UclBaseFunction.F7KeyText = "行挿入"
            Me.UclBaseFunction.F7Enabled = True


            Me.UclBaseFunction.SF6KeyText = "明細前進"
            Me.UclBaseFunction.SF6Enabled = True

            Me.UclBaseFunction.SF7KeyText = "明細後退"
            Me.UclBaseFunction.SF7Enabled = True


            ' On a tenki row F8 and SF8 are left untouched, so delete and copy stay as an earlier
            ' DisabledFunction call left them: blank and disabled.
            If isTenki = False Then
                Me.UclBaseFunction.F8KeyText = "行削除"
                Me.UclBaseFunction.F8Enabled = True

                Me.UclBaseFunction.SF8KeyText = "行複写"
                Me.UclBaseFunction.SF8Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' ファンクションキーの使用可能不可設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunctionGuide()
        'UclBaseFunctionがNothingならファンクションの使用可能文字列の制御を行わない
        If IsNothing(Me.UclBaseFunction) = False Then
            ' Only the guide forward and back keys are set here; DisabledFunction does not touch
            ' SF2 and SF3, so they stay on once enabled.
            Me.UclBaseFunction.SF2KeyText = "案内前進"
            Me.UclBaseFunction.SF2Enabled = True

            Me.UclBaseFunction.SF3KeyText = "案内後退"
            Me.UclBaseFunction.SF3Enabled = True

        End If
    End Sub

#Region "ファンクションキー使用不可設定"
    ''' <summary>
    ''' ファンクションキーの使用不可能設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()

        'UclBaseFunctionがNothingならファンクションの使用可能文字列の制御を行わない
        If IsNothing(Me.UclBaseFunction) = False Then
            'キー操作が出来る部分をコントロールする

            '行挿入・追加・削除は制御不能にする
            Me.UclBaseFunction.F6KeyText = ""
            ' Each key's text is blanked as well as disabled, so no label remains for a key that
            ' cannot be used.
            Me.UclBaseFunction.F6Enabled = False
            Me.UclBaseFunction.F7KeyText = ""
            Me.UclBaseFunction.F7Enabled = False
            Me.UclBaseFunction.F8KeyText = ""
            Me.UclBaseFunction.F8Enabled = False

            '別表の前進・後退は制御不能にする
            Me.UclBaseFunction.SF6KeyText = ""
            Me.UclBaseFunction.SF6Enabled = False
            Me.UclBaseFunction.SF7KeyText = ""
            Me.UclBaseFunction.SF7Enabled = False

            '行複写は制御不能にする
            Me.UclBaseFunction.SF8KeyText = ""
            ' F6 to F8 and SF6 to SF8 here are the same keys EnabledFunction turns on, so calling
            ' this and then EnabledFunction leaves delete and copy off on a tenki row.
            Me.UclBaseFunction.SF8Enabled = False
        End If
    End Sub
#End Region

#End Region


End Class
