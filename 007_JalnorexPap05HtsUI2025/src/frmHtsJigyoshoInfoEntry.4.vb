' Handles the function keys, load, close and calculated fields of an office entry screen whose
' grid rows stand for rows of TblHtsJigyoshoInfo. Each grid row is tied to its table row through
' the key that funGetJigyoshoPk reads and FindByJimushoIDNaibuIDJigyoshoNumber looks up, so
' inserting, copying and moving rows must keep the grid's key cells and the table's JigyoshoNumber
' values in step. On load the service gateway result is fetched and backed up, and the derived
' values of rows not marked as hand-entered are recalculated. The primary office of each code
' prefix is then marked before the grid and the edit controls are filled. The tax and headcount
' calculators share one base value from the first row of TblHtsBasicInfo. F5 switches an override
' state on three result boxes, which decides whether CalcJigyoshoInfo may overwrite them.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsJigyoshoInfoEntry
    Inherits HtsBase

    'クリックされたカラムの位置取得のため
    '排他エラー
    '移動SF8のフラグ'
    '元データ'


#Region "SF5 コピー"
    ''' <summary>
    ''' SF5 コピーキー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoshoInfoEntry_SF5KeyDown() Handles Me.SF5KeyDown

        ' Redraw is switched off inside the Try and restored in Finally, so the grid repaints even
        ' when a step below throws.
        Try
            ' 再描画を停止する
            shtJigyoshoInfo.Redraw = False
            ' data is the same object held by HtsJigyoshoInfoEntryResult, so the clearing of
            ' ShikuchosonCode further down changes the shared result, not a copy.
            Dim data As CmmKomonsakiJigyoshoInfoData = HtsJigyoshoInfoEntryResult.CmmKomonsakiJigyoshoInfoData

            ' The copy only happens when the top grid row holds input; an empty top row skips
            ' straight to moving the cursor and refreshing the header fields.
            If Not funIsBlankRow(0) Then
                '最上位行を1段下にコピーする
                Dim jpk As JigyoshoPrimaryKey = funGetJigyoshoPk(0)
                Dim rowCopy As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
                rowCopy = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber( _
                jpk.JimushoID, jpk.NaibuID, jpk.JigyoshoNumber)

                ' Before the top row is pushed down, a type code of "0" is rewritten to "1" in the
                ' table and redrawn, so the row that moves to second place never keeps type "0".
                If rowCopy.Shurui = "0" Then
                    rowCopy.Shurui = "1"
                    ShowDataToGrid(0, rowCopy) '更新データセット
                End If

                ' setInsertRow(0) opens a new row above the current top row, giving it the freed
                ' JigyoshoNumber and pushing every later number up by one.
                setInsertRow(0) 'コピーされたデータセット

                CoulmNameAdd()  'カラムタイトル追加
                ' The number box mirrors the caption of the first row header, which after the
                ' insert belongs to the new top row.
                Me.txtNumber.Text = NullReplace.NStr(shtJigyoshoInfo.RowHeaders(0, 0, 0).Caption)
            End If

            '最上位行にカーソル移動
            shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)

            '行がない場合は初期表示を行う
            If data.M_CmmKomonsakiJigyoshoInfo.Rows.Count > 0 Then
                '都道府県、市町村を表示
                SetKomonsakiJigyoshoInfo(data.M_CmmKomonsakiJigyoshoInfo(0))

                '20171013 エりかけ２期　 046  機能開発計画書29ページの不具合へ対応 START
                Dim SikuChosonCode As String = NullReplace.NStr(Me.HtsJigyoshoInfoEntryResult.CmmKomonsakiJigyoshoInfoData.M_CmmKomonsakiJigyoshoInfo.Rows(0).Item("ShikuchosonCode"))

                ' The municipality code from the first info row is looked up in the municipality
                ' table by a filter string built from that code.
                Dim rows() As DataRow = HtsJigyoshoInfoEntryResult.CmmShikuchosonCodeData.M_CmmShikuchosonCode.Select(String.Format("ShikuchosonCode = '{0}'", SikuChosonCode))
                If rows.Length.Equals(0) = False Then
                    ' A municipality whose shikuChosonkbn is "2" has its code blanked in the
                    ' shared data, which makes the three-field check below fail and skips
                    ' setModifiedDataToGrid.
                    If NullReplace.NStr(rows(0)("shikuChosonkbn")) = "2" Then
                        data.M_CmmKomonsakiJigyoshoInfo(0).ShikuchosonCode = ""
                    End If
                End If
                '20171013 エりかけ２期　 046  機能開発計画書29ページの不具合へ対応 END

                If data.M_CmmKomonsakiJigyoshoInfo(0).JigyoshoName <> "" AndAlso _
                    data.M_CmmKomonsakiJigyoshoInfo(0).Todofuken <> "" AndAlso _
                        data.M_CmmKomonsakiJigyoshoInfo(0).ShikuchosonCode <> "" Then

                    '修正データをグリッドにセット
                    setModifiedDataToGrid()

                    ' CoulmNameAdd runs again because setModifiedDataToGrid rewrites the grid
                    ' after the titles were first added.
                    CoulmNameAdd() 'カラムタイトル追加
                    '最上位行にカーソル移動
                    shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                    ' The cursor was just placed on row 0, so this always writes "1".
                    txtNumber.Text = (shtJigyoshoInfo.ActivePosition.MRow + 1).ToString
                End If
            Else
                '新規行
                AddDataToControl(0)
            End If
            ' Only the local reference is cleared; the data stays reachable through
            ' HtsJigyoshoInfoEntryResult.
            data = Nothing

        Catch ex As Exception
            ' The exception is not rethrown: the user gets a message and the grid keeps whatever
            ' steps finished before the failure.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        Finally
            '再描画する
            shtJigyoshoInfo.Redraw = True
        End Try

    End Sub
#End Region

#Region "SF6 次ページ"
    ''' <summary>
    ''' f次ページへキー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoshoInfoEntry_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' The handler returns at once while SF6 is disabled, so a key event then has no
            ' effect.
            If Not uclBaseFunction.SF6Enabled Then
                Return
            End If

            ' PageScroll(True) scrolls the grid forward by one page; SF7 below passes False to
            ' scroll back.
            shtJigyoshoInfo.Controller.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub
#End Region

#Region "SF7 前ページ"
    ''' <summary>
    ''' f前ページへキー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoshoInfoEntry_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            ' Same guard as SF6: the scroll runs only while SF7 is enabled.
            If Not uclBaseFunction.SF7Enabled Then
                Return
            End If

            shtJigyoshoInfo.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try

    End Sub
#End Region

#Region "SF8 上に移動"
    ''' <summary>
    ''' 上に移動キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoshoInfoEntry_SF8KeyDown() Handles Me.SF8KeyDown
        ' SF8Flag is raised for the whole move and lowered in Finally, so any handler that runs
        ' while rows are copied can tell that the change comes from this key.
        Try

            Dim mindex As Integer
            Dim pos As GrapeCity.Win.ElTabelle.MPosition

            'SF8フラグを立てる
            SF8Flag = True

            pos = shtJigyoshoInfo.ActivePosition
            mindex = pos.MRow

            ' The top row has nothing above it, so the move ends here; Exit Sub inside the Try
            ' still runs Finally and lowers SF8Flag.
            If mindex < 1 Then
                Exit Sub
            End If

            ' mindex now points at the row above the cursor. Example: cursor on row 3 gives mindex
            ' 2.
            mindex -= 1

            ' setCopyRow copies row mindex into row mindex+1 and puts the cursor there;
            ' AddDataToControl then shows row mindex in the edit controls.
            setCopyRow(mindex)
            AddDataToControl(mindex)

            '再描画を停止する
            shtJigyoshoInfo.Redraw = False

            'カラムタイトル追加
            CoulmNameAdd()

            ' When the copied row has a name, the cursor moves two rows below it. Example: cursor
            ' on row 3 gives mindex 2 and the cursor ends on row 4.
            If shtJigyoshoInfo(mindex, JigyoshoInfoCol.Name, 0).Text.Equals("") = False Then
                shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(mindex + 2, 0, 0)
            End If

            '再描画する
            shtJigyoshoInfo.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        Finally
            'フラグをおろす
            SF8Flag = False
        End Try
    End Sub
#End Region
#Region "F12 閉じる"
    ''' <summary>
    ''' 終了キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoshoInfoEntry_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' CloseMe does all of the closing work; on failure only the error message is shown.
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub
#End Region

#Region "行コピー"
    ''' <summary>
    ''' 指定行にコピーする
    ''' </summary>
    ''' <param name="mIndex"></param>
    ''' <remarks></remarks>
    Private Sub setCopyRow(ByVal mIndex As Integer)

        'ファンクション「sk(上移動）」にて、入力が無いセルにカーソルが移った際の処理
        If funIsBlankRow(mIndex) = True Then
            ' A blank source row is left alone, so moving up onto an empty row copies nothing and
            ' inserts no blank row.
            Return
        End If

        '最下段の行を選択した場合、かつ項目に入力がある場合は、空行を下に追加
        If mIndex = (shtJigyoshoInfo.MaxMRows - 1) AndAlso _
            funIsBlankRow(mIndex) = False Then
            ' A copy from the last grid row needs a target row below it, so a blank row is
            ' appended first to make index mIndex+1 exist.
            setInsertBlankRow()
        End If

        Dim rowPrevious As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow 'コピーする行
        Dim rowCopied As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow  'コピーされた行
        Dim copiedIndex As Integer '行のコピー先インデックス

        'コピーする行のプライマリキーオブジェクト
        Dim previousKeyObj As JigyoshoPrimaryKey
        '次にコピーされる行のプライマリキーオブジェクト
        Dim copiedKeyObj As JigyoshoPrimaryKey

        'コピー元のプライマリキーをもとに、行をもってくる
        previousKeyObj = funGetJigyoshoPk(mIndex)
        ' The source table row is found by the key held in grid row mIndex, not by its position in
        ' the table.
        rowPrevious = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber( _
            previousKeyObj.JimushoID, previousKeyObj.NaibuID, previousKeyObj.JigyoshoNumber)

        'コピー先のインデックスを求める
        copiedIndex = mIndex + 1

        ' setUpdateRow gets the target grid index and the source table row. The target's own table
        ' row is then looked up by the key now in grid row copiedIndex and redrawn from the table.
        setUpdateRow(copiedIndex, rowPrevious)

        '次の行のプライマリキーをもとにコピー先の行をもってくる
        copiedKeyObj = funGetJigyoshoPk(copiedIndex)
        rowCopied = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber( _
            copiedKeyObj.JimushoID, copiedKeyObj.NaibuID, copiedKeyObj.JigyoshoNumber)

        'データをコントロールにセットする
        ShowDataToGrid(copiedIndex, rowCopied)


        ' The cursor lands on the copied row while keeping the column stored in CurrentColumn.
        shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(copiedIndex, CurrentColumn, 0)

        '最下段の行を選択した場合、かつ項目に入力がある場合は、空行を下に追加
        If copiedIndex = shtJigyoshoInfo.MaxMRows - 1 AndAlso _
            funIsBlankRow(copiedIndex) = False Then
            ' After the copy the last grid row may now hold data, so another blank row is appended
            ' to keep an empty row at the bottom.
            setInsertBlankRow()
        End If

    End Sub
#End Region

#Region "フォームロード"

    ''' ********************************************************************************
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' ********************************************************************************
    Private Sub frmHtsJigyoshoInfoEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' ExclusionRegist must run first; if it sets IsExclusionError, loading stops before
            ' any data is fetched or any control is filled.
            ExclusionRegist()

            'フォームロード中に排他エラーが発生したかどうかをチェックする
            If IsExclusionError = True Then
                ' An early return leaves the grid and the controls in their designer state.
                Return
            End If

            'ナビゲータを上書
            Me.shtJigyoshoInfo.Controller.IsFocusMoveOnEnter = False
            'タブキー処理をカスタマイズ
            Me.shtJigyoshoInfo.Controller.IsCellMoveOnTab = True
            'セル状態初期化
            Me.shtJigyoshoInfo.Controller.InitCell()

            ' サービスゲートウェイクラスをインスタンス化
            Dim oWS14Test As New HtsJigyoshoInfoEntryBusinessLogicGW()
            ' 処理の実行
            HtsJigyoshoInfoEntryResult = oWS14Test.GetData(UserContext)

            '上書確認用（復元のため）
            Me.m_BackupDataJigyoshoInfo = Me.HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.Copy

            '作業ガイド
            Dim ws10Test As New HtsFixGuideLogicGW
            ' The guide text is fetched and selected by the form's Name, so each screen gets its
            ' own guide entry.
            Dim guidedtb As HtsFixGuideData = ws10Test.GetGuideData(UserContext, Name)

            'DBから取得した値を表示する
            Me.lblKoteiGuide.Text = guidedtb.GetGuideinfo(Name)

            ' 表示フォントの設定
            lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())

            '市町村は非活性
            Me.cboShichoson.Enabled = False
            '自団体コンボボックスの読込み
            UclHtsHeader1.Load_control(UserContext.JimushoID, UserContext.User.UserID, UserContext.User.Password, UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

            'データをコントロールにセット
            Me.SetData()

            ' Each value is recalculated only while its Kbn flag is False; a True flag marks a
            ' hand-entered value that loading must keep.
            For Each row As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow In HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
                ' The calculators compare against display text such as 寮等 and 工場, so the stored
                ' type code is first turned into that text by GetShuruiString.
                Dim sShurui As String = GetShuruiString(row.Shurui)

                If row.JigyozeiKbn = False Then
                    row.Jigyozei = Me.CalcJigyozei(sShurui, _
                                        row.Jugyoshasu, New Decimal(row.Tsukisu))

                    row.Jugyoshasu2 = Me.CalcJugyoshasu2(sShurui, _
                                        row.Jugyoshasu, New Decimal(row.Tsukisu))
                End If

                If row.JigyoshosuKbn = False Then
                    ' NTsukisu is passed as an object, so a missing month value reaches
                    ' NJigyoshosu unchanged unless the type is 寮等.
                    row.NJigyoshosu = CalcJigyoshosu(sShurui, row.NTsukisu)
                End If

                If row.JuminzeiKbn = False Then
                    row.Juminzei = Me.CalcJuminzei(row.Jugyoshasu, _
                                        New Decimal(row.Tsukisu))
                End If
            Next

            ' Sorting by ShichosonCode places rows with the same leading two characters next to
            ' each other, which lets the loop below detect each prefix once.
            Dim aryTable As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow() = _
                HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Select("", "ShichosonCode ASC")

            Dim strShichosonCode As String = ""
            ' Example: sorted codes 131016, 131024 and 141003 give prefixes "13", "13" and "14",
            ' so SetShuJigyosho runs for "13" and then for "14". Blank codes are skipped, which
            ' also keeps Substring(0, 2) off empty strings.
            For k As Integer = 0 To aryTable.Length - 1
                'テーブルの行を上から調べていく
                If aryTable(k).ShichosonCode <> "" Then 'ヘッダー行・空行以外がマッチした場合
                    '市町村コードは表に一度だけ表示するよう制御している
                    If strShichosonCode <> aryTable(k).ShichosonCode.Substring(0, 2) Then

                        strShichosonCode = aryTable(k).ShichosonCode.Substring(0, 2)

                        SetShuJigyosho(strShichosonCode)
                    End If
                End If
            Next

            '事業所情報データをコントロールにセット
            Me.AddDataToGrid()

            'ファンクションキーの制御
            Me.InitFunctionButton()

            'グリッドの1番目の行をコントロールに表示
            AddDataToControl(shtJigyoshoInfo.ActivePosition.MRow)

            'カラムタイトル追加
            CoulmNameAdd()

            'フォーカス制御
            uclBaseHeader2.TabStop = False 'ヘッダー
            ' The header and function-key controls are taken out of the Tab order, so Tab moves
            ' only through the grid and the entry fields.
            MyBase.uclBaseFunction.TabStop = False 'ファンクション
            uclBaseHeader1.TabStop = False
            UclHtsHeader1.TabStop = False

            ' 指定データをコントロールに表示
            Me.txtNumber.Text = "1"
            ' The row number box is display-only; the row handlers rewrite it.
            Me.txtNumber.ReadOnly = True

        Catch ex As Exception
            ' A load failure is only reported and the form stays open with whatever was filled in
            ' so far.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 行を挿入する処理(上に行を追加)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setInsertRow(ByVal mIndex As Integer)

        Dim row As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        Dim rowInserted As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow

        ' The key of grid row mIndex gives the JigyoshoNumber that the new row will take over.
        Dim jpk As JigyoshoPrimaryKey = funGetJigyoshoPk(mIndex)

        row = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber( _
            jpk.JimushoID, jpk.NaibuID, jpk.JigyoshoNumber)

        ' rowCount is the last table index, and the loop walks from it down to JigyoshoNumber - 1.
        ' This treats table position JigyoshoNumber - 1 as the place of the row being pushed down.
        Dim rowCount As Integer = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count - 1

        '行を挿入するので、IDを1つずつずらす
        Dim j As Integer = getLargestJigyoshoID()

        ' Numbers are handed out from the top down to avoid duplicates. Example: rows 1..3,
        ' getLargestJigyoshoID returning 4 and the target row number 1 renumber positions 2, 1 and
        ' 0 to 4, 3 and 2, which frees number 1.
        For i As Integer = rowCount To jpk.JigyoshoNumber - 1 Step -1

            Dim rowTmp As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo(i)

            For shtIndex As Integer = shtJigyoshoInfo.MaxMRows - 1 To 0 Step -1
                ' The grid row holding this table row's current key gets its Number cell
                ' rewritten, so later funGetJigyoshoPk lookups on that grid row still find the
                ' renumbered table row.
                If rowTmp.JimushoID = shtJigyoshoInfo(shtIndex, JigyoshoInfoCol.JimushoID, 0).Value.ToString() AndAlso _
                    rowTmp.NaibuID = CInt(shtJigyoshoInfo(shtIndex, JigyoshoInfoCol.NaibuID, 0).Value) AndAlso _
                    rowTmp.JigyoshoNumber = CInt(shtJigyoshoInfo(shtIndex, JigyoshoInfoCol.Number, 0).Value) Then
                    shtJigyoshoInfo(shtIndex, JigyoshoInfoCol.Number, 0).Value = j
                    Exit For
                End If
            Next

            ' The table row is renumbered only after the grid search, because that search compares
            ' against the row's old JigyoshoNumber.
            rowTmp.JigyoshoNumber = j

            rowTmp = Nothing
            j -= 1
        Next

        'データテーブルに行を追加
        rowInserted = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
        rowInserted.JimushoID = Me.UserContext.JimushoID
        rowInserted.NaibuID = Me.UserContext.Komonsaki.NaibuID
        rowInserted.JigyoshoNumber = jpk.JigyoshoNumber

        ' The new row goes to position JigyoshoNumber - 1, which keeps table positions in the
        ' order the loop above relies on.
        Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows.InsertAt(rowInserted, jpk.JigyoshoNumber - 1)

        shtJigyoshoInfo.Controller.InsertLine(mIndex)
        shtJigyoshoInfo.Controller.InitCell()
        ShowDataToGrid(mIndex, rowInserted)

    End Sub

    ''' <summary>
    ''' 事業所情報計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcJigyoshoInfo()
        '課税標準額を計算
        If txtJigyozei.IsOverWrite = False Then
            ' Jugyoshasu2 follows the override state of txtJigyozei, so it is recalculated only
            ' when the taxable-base box is not overridden.
            txtJigyozei.Value = CalcJigyozei(Me.cboShurui.Text, Me.txtJugyoshasu.CalculateValue, Me.txtTsukisu.CalculateValue)
            Me.Jugyoshasu2 = CalcJugyoshasu2(Me.cboShurui.Text, Me.txtJugyoshasu.CalculateValue, Me.txtTsukisu.CalculateValue)
        End If

        '事業所数を計算
        If txtJigyoshosu.IsOverWrite = False Then
            ' DBValue is passed through as an object, so an empty month field leaves the office
            ' count empty instead of turning it into zero.
            txtJigyoshosu.DBValue = CalcJigyoshosu(Me.cboShurui.Text, Me.txtTsukisu.DBValue)
        End If

        '住民税を計算
        If txtJuminzei.IsOverWrite = False Then
            txtJuminzei.Value = CalcJuminzei(Me.txtJugyoshasu.CalculateValue, Me.txtTsukisu.CalculateValue)
        End If
    End Sub

    ''' <summary>
    ''' 課税標準額を計算します
    ''' </summary>
    ''' <param name="shurui">種類</param>
    ''' <param name="jugyoshasu">従業者数</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>計算結果</returns>
    ''' <remarks></remarks>
    Private Function CalcJigyozei(ByVal shurui As String, _
                                 ByVal jugyoshasu As Decimal, _
                                 ByVal tsukisu As Decimal) As Decimal
        ' KijunChi is the month count taken from the first basic-info row, and the value is
        ' employees × months / KijunChi, rounded by Math.RoundUp with 0 digits.
        Dim val As Decimal

        '基準値を求める
        Dim KijunChi As Decimal = New Decimal(Me.TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp)

        ' 寮等 always yields 0, before any other rule is checked.
        If shurui = "寮等" Then
            '種類が寮等の場合、0
            val = 0

        ElseIf TblHtsBasicInfo.M_HtsBasicInfo(0).Gyoshukbn = False AndAlso _
            100000000 <= TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Shihonkin AndAlso _
            shurui = "工場" Then
            ' A 工場 row gets the 1.5 factor only when Gyoshukbn is False and Shihonkin is at least
            ' 100000000. Example: 10 employees, 6 months, KijunChi 12 gives 10 × 6 / 12 × 1.5 =
            ' 7.5 before rounding.
            If KijunChi = 0 Then
                val = 0
            Else
                val = Math.RoundUp(jugyoshasu * tsukisu / KijunChi * 1.5D, 0)
            End If

        ElseIf KijunChi = 0 Then
            val = 0
        Else
            val = Math.RoundUp(jugyoshasu * tsukisu / KijunChi, 0)
        End If

        ' The result is passed to DecimalUtil.CutDecimal with the bounds 99999999 and -99999999.
        val = DecimalUtil.CutDecimal(val, 99999999, -99999999)

        Return val

    End Function

    ''' <summary>
    ''' 従業者数の計算(事総計用の算出ロジック)
    ''' </summary>
    ''' <param name="shurui">種類</param>
    ''' <param name="jugyoshasu">従業者数</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>計算結果</returns>
    ''' <remarks></remarks>
    Private Function CalcJugyoshasu2(ByVal shurui As String, _
                                 ByVal jugyoshasu As Decimal, _
                                 ByVal tsukisu As Decimal) As Decimal
        Dim val As Decimal

        '基準値を求める
        Dim KijunChi As Decimal = New Decimal(Me.TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp)

        ' Unlike CalcJigyozei, this value is non-zero only in the large-capital 工場 case, and there
        ' it is computed without the 1.5 factor. Example: 10 employees, 6 months, KijunChi 12
        ' gives 5 where CalcJigyozei gives 7.5 before rounding.
        If shurui = "寮等" Then
            '種類が寮等の場合、0
            val = 0

        ElseIf TblHtsBasicInfo.M_HtsBasicInfo(0).Gyoshukbn = False AndAlso _
            100000000 <= TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Shihonkin AndAlso _
            shurui = "工場" Then
            If KijunChi = 0 Then
                val = 0
            Else
                val = Math.RoundUp(jugyoshasu * tsukisu / KijunChi, 0)
            End If

        Else
            val = 0

        End If

        ' The bounds here are 999999 and -999999, narrower than those used for the taxable base.
        val = DecimalUtil.CutDecimal(val, 999999, -999999)
        Return val

    End Function


    ''' <summary>
    ''' 事業所数を計算します
    ''' </summary>
    ''' <param name="shurui">種類</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>計算結果</returns>
    ''' <remarks></remarks>
    Private Function CalcJigyoshosu(ByVal shurui As String, _
                                 ByVal tsukisu As Object) As Object
        ' The value stays an Object so that Nothing or DBNull from the month field passes through;
        ' only 寮等 forces a decimal 0.
        Dim val As Object
        '種類が寮等の場合、0
        If shurui = "寮等" Then
            val = 0D
        Else
            val = tsukisu
        End If

        Return val
    End Function

    ''' <summary>
    ''' 住民税を計算します
    ''' </summary>
    ''' <param name="jugyoshasu">従業者数</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>計算結果</returns>
    ''' <remarks></remarks>
    Private Function CalcJuminzei(ByVal jugyoshasu As Decimal, _
                                 ByVal tsukisu As Decimal) As Decimal

        Dim val As Decimal

        '基準値を求める
        Dim KijunChi As Decimal = New Decimal(Me.TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp)

        ' This takes no type into account: every type, 寮等 included, is computed as employees ×
        ' months / KijunChi rounded up, with 0 when KijunChi is 0 and no bounds applied.
        If KijunChi = 0 Then
            val = 0
        Else
            val = Math.RoundUp(jugyoshasu * tsukisu / KijunChi, 0)
        End If

        Return val

    End Function


    Private Sub frmHtsJigyoshoInfoEntry_F5KeyDown() Handles Me.F5KeyDown

        ' Only the focused result box has its override flipped; the Exit Sub lines stop a second
        ' box from toggling in the same key press.
        Try
            'フォーカスがある場合、全角を押下すると上書き切替が行われる
            If Me.txtJigyozei.Focused Then
                Me.txtJigyozei.IsOverWrite = Not Me.txtJigyozei.IsOverWrite
                Exit Sub
            End If

            If Me.txtJigyoshosu.Focused Then
                Me.txtJigyoshosu.IsOverWrite = Not Me.txtJigyoshosu.IsOverWrite
                Exit Sub
            End If

            If Me.txtJuminzei.Focused Then
                Me.txtJuminzei.IsOverWrite = Not Me.txtJuminzei.IsOverWrite
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' 計算項目上書き状態が変更されると計算開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJigyozei_OverWriteCheckedChanged() Handles txtJigyozei.OverWriteCheckedChanged
        Try
            ' Switching override on keeps what is typed. Switching it off runs CalcJigyoshoInfo,
            ' which puts the calculated value back into every box that is not overridden.
            If Me.txtJigyozei.IsOverWrite = True Then
                Return
            End If

            CalcJigyoshoInfo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' 計算項目上書き状態が変更されると計算開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJigyoshosu_OverWriteCheckedChanged() Handles txtJigyoshosu.OverWriteCheckedChanged
        Try
            ' Same rule as txtJigyozei: recalculation only runs when the override is turned off.
            If Me.txtJigyoshosu.IsOverWrite = True Then
                Return
            End If

            CalcJigyoshoInfo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' 計算項目上書き状態が変更されると計算開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJuminzei_OverWriteCheckedChanged() Handles txtJuminzei.OverWriteCheckedChanged
        Try
            ' Same rule as the other two boxes: turning the override off brings back the
            ' calculated resident tax.
            If Me.txtJuminzei.IsOverWrite = True Then
                Return
            End If

            CalcJigyoshoInfo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, _
                    False)
        End Try
    End Sub

    ''' ********************************************************************************
    ''' <summary>
    ''' フォームクローズ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' ********************************************************************************
    Private Sub frmHtsJigyoshoInfoEntry_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Clearing the form's references to the result and tables lets them be collected after the
        ' form is disposed.
        Try
            Me.HtsJigyoshoInfoEntryResult = Nothing

            Me.TblHtsJigyoshoInfo = Nothing

            Me.TblHtsBasicInfo = Nothing

            Me.TblCmmKomonsakiInfo = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "txtF5Multi"
    ''' ********************************************************************************
    ''' <summary>
    ''' 上書き状態により、ファンクションキーのコントロール
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' ********************************************************************************
    Private Sub txtF5Multi_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJuminzei.Enter, txtJigyoshosu.Enter, _
                    txtJigyozei.Enter
        ' F5 becomes the override key only while one of the three result boxes has focus; Leave
        ' below turns it off again.
        Try
            'Ｆ5キーを有効にする
            uclBaseFunction.F5Enabled = True
            uclBaseFunction.F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub
    ''' ********************************************************************************
    ''' <summary>
    ''' 上書き状態により、ファンクションキーのコントロールを判定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' ********************************************************************************
    Private Sub txtF5Multi_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJuminzei.Leave, txtJigyoshosu.Leave, _
                txtJigyozei.Leave
        Try
            'Ｆ5キーを無効にする
            uclBaseFunction.F5Enabled = False
            ' The label is cleared along with disabling F5, so no stale caption is left on the
            ' key.
            uclBaseFunction.F5KeyText = String.Empty

            '値が0の場合、寮等以外はクリア（0日作業する場合も対象に含める）
            If DirectCast(sender, JalnorexResultNumericEditor).Text = "0" AndAlso _
                cboShurui.Text <> "寮等" Then
                ' A value of "0" is blanked for every type other than 寮等, while 寮等 keeps its 0.
                ' The cast assumes each of the three handled controls is a
                ' JalnorexResultNumericEditor; any other sender would raise InvalidCastException
                ' and reach the Catch.
                DirectCast(sender, JalnorexResultNumericEditor).Text = ""
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
        End Try
    End Sub
#End Region

End Class
