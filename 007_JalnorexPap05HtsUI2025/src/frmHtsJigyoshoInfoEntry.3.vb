' Keeps the form's detail controls and an ElTabelle grid in step with a typed table of
' business-location rows. SetData takes the tables from the entry result and fills the labels and
' lookup lists. AddDataToControl looks up one table row by the key read from a grid row and copies
' it into the detail controls. The F6 and F7 handlers insert rows, F8 confirms a delete and hands
' it to setDeleteRow, and F9 opens an address dialog and redraws the grid from the table it
' returns. Grid and table rows are matched by JimushoID, NaibuID and JigyoshoNumber, and the first
' grid row is treated as the head office.
#Region " Imports句 "

Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoData

#End Region

Partial Public Class frmHtsJigyoshoInfoEntry
    Inherits HtsBase

#Region " 画面表示用設定値データの設定 "

#Region " Grid行追加時の値設定 "

    ''' <summary>
    ''' 画面項目にデータを設定します。
    ''' </summary>
    ''' <param name="mIndex">対象事業所一覧データの行インデックス</param>
    ''' <remarks></remarks>
    Private Sub AddDataToControl(ByVal mIndex As Integer)
        ' isViewMessage is cleared while the controls are filled and set back in the Finally
        ' block, even if filling fails.
        Try
            isViewMessage = False

            Dim ls_form1 As New System.Collections.ArrayList

            Dim rowTgt As M_HtsJigyoshoInfoRow

            ' The grid row index is turned into the table's three-part key, so the row is found by
            ' key and not by position in the table.
            Dim pkTgt As JigyoshoPrimaryKey = funGetJigyoshoPk(mIndex)
            rowTgt = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(pkTgt.JimushoID, _
                                                                                               pkTgt.NaibuID, _
                                                                                               pkTgt.JigyoshoNumber)

            ' The row number is read from the header of the sheet's active row, not from mIndex,
            ' so callers set ActivePosition before calling this.
            Me.txtNumber.Text = NullReplace.NStr(Me.shtJigyoshoInfo.RowHeaders(Me.shtJigyoshoInfo.ActivePosition.MRow, 0, 0).Caption) '行番号

            If rowTgt.IsJigyoshoNameNull Then        '事業所名
                Me.txtJigyoshoName.Text = ""
            Else
                Me.txtJigyoshoName.Text = rowTgt.JigyoshoName
            End If

            Me.cboTodoufuken.ClearError()
            ' beforeTodofuken, afterTodofuken and lsUpDateRegflag record the loaded prefecture, so
            ' later edits can be compared with what was loaded; a null prefecture leaves
            ' afterTodofuken as it was.
            If rowTgt.IsTodoufukenNull Then              '都道府県
                Me.cboTodoufuken.Text = ""
                Me.cboShichoson.Enabled = False
                lsUpDateRegflag = False
                Me.beforeTodofuken = ""
            Else
                Me.cboTodoufuken.Text = rowTgt.Todoufuken
                If Not cboTodoufuken.Text.Equals("") Then
                    Me.cboShichoson.Enabled = True
                Else
                    Me.cboShichoson.Enabled = False
                End If
                beforeTodofuken = rowTgt.Todoufuken
                afterTodofuken = rowTgt.Todoufuken
                lsUpDateRegflag = True
            End If
            ' The city combo is first disabled and then re-enabled only when a prefecture is set.
            ' This overrides the Enabled values set just above.
            ls_form1.Clear()
            Me.cboShichoson.Enabled = False
            If Not cboTodoufuken.Text.Equals("") Then
                Me.cboShichoson.Enabled = True
                cboShichoson.Items.Clear()
                '都道府県から市町村をコンボボックスにセットする
                ls_form1 = GetShikuchosonName(cboTodoufuken.Text, TblCmmShikuchosonCode.M_CmmShikuchosonCode)
                ' Each entry from GetShikuchosonName is split with MidB into two parts: the text
                ' from byte 7 on, and bytes 1 to 6. The item's value is matched against
                ' ShichosonCode below.
                For ICnt1 As Integer = 0 To ls_form1.Count - 1
                    If Not CStr(ls_form1(0)).Equals("") Then
                        cboShichoson.Items.Add("", _
                                               MidB(CStr(ls_form1(ICnt1)), 7, 0), _
                                               MidB(CStr(ls_form1(ICnt1)), 1, 6))
                    End If
                Next
            End If

            Me.cboShichoson.ClearError()
            If rowTgt.IsShichosonCodeNull Then           '市町村
                Me.cboShichoson.Text = ""
                beforeShichoson = ""
            Else
                ' FindObject searches item values (TargetMember.Value) for the stored code. If the
                ' code is not in the list just built, it returns -1 and nothing is selected.
                cboShichoson.SelectedIndex = cboShichoson.FindObject(rowTgt.ShichosonCode, -1, GrapeCity.Win.Input.TargetMember.Value)
                beforeShichoson = cboShichoson.Text
            End If

            If rowTgt.IsAddressNull Then                 '番地
                Me.txtAddress.Text = ""
            Else
                Me.txtAddress.Text = rowTgt.Address
            End If

            HtsCommon.SetNValue(Me.txtTel, rowTgt.NTel)            '電話番号

            Me.cboShurui.ClearError()
            ' SetcboShurui gets True only for the first grid row, which may change the choices
            ' offered for the head office.
            Me.SetcboShurui(mIndex = 0)
            ' A null type defaults to index 0 (head office) for row 0 and index 1 for every other
            ' row.
            If rowTgt.IsShuruiNull Then   '種類
                '本社の場合はデフォルト「本社」それ以外は「支社」をあらかじめ設定
                If mIndex = 0 Then
                    Me.cboShurui.SelectedIndex = 0
                Else
                    Me.cboShurui.SelectedIndex = 1
                End If
            Else
                ' Codes "0" to "3" map directly to combo indexes 0 to 3. Any other code leaves the
                ' selection that SetcboShurui made.
                Select Case rowTgt.Shurui
                    Case "0"
                        Me.cboShurui.SelectedIndex = 0
                    Case "1"
                        Me.cboShurui.SelectedIndex = 1
                    Case "2"
                        Me.cboShurui.SelectedIndex = 2
                    Case "3"
                        Me.cboShurui.SelectedIndex = 3
                End Select
            End If

            If rowTgt.IsTsukisuNull Then         '開閉月数
                Me.txtTsukisu.Value = Nothing
            Else
                Me.txtTsukisu.Value = rowTgt.Tsukisu
            End If

            ' A null flag selects index 0. False and True are mapped through FindIndexFromValue to
            ' the items valued "0" and "1", so they do not depend on item order.
            If rowTgt.IsMatsujitsuKbnNull Then   '決算期
                Me.cboMatsujitsuKbn.SelectedIndex = 0
            Else
                Select Case rowTgt.MatsujitsuKbn
                    Case False
                        Me.cboMatsujitsuKbn.SelectedIndex = Me.FindIndexFromValue("0")
                    Case True
                        Me.cboMatsujitsuKbn.SelectedIndex = Me.FindIndexFromValue("1")
                End Select
            End If

            If rowTgt.IsJugyoshasuNull Then      '従業員数
                Me.txtJugyoshasu.Value = Nothing
            Else
                Me.txtJugyoshasu.Value = rowTgt.Jugyoshasu
            End If

            ' Jugyoshasu2 is kept in a form field, not in a control, for use elsewhere in the
            ' class.
            Jugyoshasu2 = rowTgt.Jugyoshasu2

            ' Each of the three tax fields gets its stored value and its override flag as a pair.
            Me.txtJigyozei.DBValue = rowTgt.NJigyozei        '事業税
            Me.txtJigyozei.IsOverWrite = rowTgt.JigyozeiKbn

            Me.txtJigyoshosu.DBValue = rowTgt.NJigyoshosu
            Me.txtJigyoshosu.IsOverWrite = rowTgt.JigyoshosuKbn

            Me.txtJuminzei.DBValue = rowTgt.NJuminzei        '住民税（市町村民税法人税割)
            Me.txtJuminzei.IsOverWrite = rowTgt.JuminzeiKbn

            Me.txtJigyoshoName.Focus()

            ' For a row with no name, such as a new blank row, the flag combo is set to "有",
            ' replacing the selection made above.
            If txtJigyoshoName.Text.Equals("") OrElse txtJigyoshoName.Text Is Nothing Then
                cboMatsujitsuKbn.Value = "有"
            End If

        Finally
            isViewMessage = True
        End Try
    End Sub

#End Region

#End Region

#Region " 画面データ設定 "

    ''' <summary>
    ''' Fills the form from HtsJigyoshoInfoEntryResult. Everything after the table assignments runs
    ''' only when the basic-info table has at least one row, and that includes the prefecture list
    ''' and the city names.
    ''' </summary>
    Private Sub SetData()

        TblHtsJigyoshoInfo = HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData
        TblHtsBasicInfo = HtsJigyoshoInfoEntryResult.HtsBasicInfoData
        TblCmmKomonsakiInfo = HtsJigyoshoInfoEntryResult.CmmKomonsakiInfoData
        TblCmmTodofukenCode = HtsJigyoshoInfoEntryResult.CmmTodofukenCodeData
        TblCmmShikuchosonCode = HtsJigyoshoInfoEntryResult.CmmShikuchosonCodeData
        If TblHtsBasicInfo.M_HtsBasicInfo.Count > 0 Then
            If Not TblHtsBasicInfo.M_HtsBasicInfo(0).IsGyoshukbnNull Then
                ' Gyoshukbn False is shown as manufacturing and True as non-manufacturing. The
                ' split-basis code is read from the same first row.
                Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).Gyoshukbn
                    Case False
                        Me.txtGyoshuKbn.Text = "製造業"
                        If Not IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn) Then
                            ' Only codes 0, 1 and 3 have labels. Code 0 has a different label in
                            ' the two branches, and any other code leaves txtBunkatsuKijun
                            ' unchanged.
                            Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn
                                Case 0
                                    Me.txtBunkatsuKijun.Text = "従業者数"
                                Case 1
                                    Me.txtBunkatsuKijun.Text = "固定資産の価額"
                                Case 3
                                    Me.txtBunkatsuKijun.Text = "軌道の延長キロメートル数"
                            End Select
                        End If
                    Case True
                        Me.txtGyoshuKbn.Text = "非製造業・電気供給業(小売)"
                        If Not IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn) Then
                            Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn
                                Case 0
                                    Me.txtBunkatsuKijun.Text = "従業者数及び事務所又は事業所数"
                                Case 1
                                    Me.txtBunkatsuKijun.Text = "固定資産の価額"
                                Case 3
                                    Me.txtBunkatsuKijun.Text = "軌道の延長キロメートル数"
                            End Select
                        End If
                End Select
            End If
            ' The two unit values are shown as they are stored. A DB null clears the text box.
            If Not IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).BunkatsuKijunTani1) Then
                Me.txtBunkatsuKijunTani1.Text = TblHtsBasicInfo.M_HtsBasicInfo(0).BunkatsuKijunTani1
            Else
                Me.txtBunkatsuKijunTani1.Text = ""
            End If
            If Not IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).BunkatsuKijunTani2) Then
                Me.txtBunkatsuKijunTani2.Text = TblHtsBasicInfo.M_HtsBasicInfo(0).BunkatsuKijunTani2
            Else
                Me.txtBunkatsuKijunTani2.Text = ""
            End If
            ' 資本金
            If TblCmmKomonsakiInfo.M_CmmKomonsakiInfo.Count > 0 Then
                If Not TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).IsShihonkinNull Then
                    ' The capital amount is passed through CutDecimal with a range of
                    ' ±99,999,999,999, so the control only gets a value within that range. A null
                    ' capital is shown as DBNull.
                    txtShihonkin.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Shihonkin, _
                                                                99999999999D, _
                                                                -99999999999D)
                Else
                    txtShihonkin.Value = DBNull.Value
                End If
            End If
            If TblCmmTodofukenCode.M_CmmTodofukenCode.Count > 0 Then
                ' Only prefecture names that are neither null nor empty are added to the combo, in
                ' table order.
                For i As Integer = 0 To TblCmmTodofukenCode.M_CmmTodofukenCode.Count - 1
                    If Not IsDBNull(TblCmmTodofukenCode.M_CmmTodofukenCode.Rows(i).Item("TodofukenName")) AndAlso _
                       Not CType(TblCmmTodofukenCode.M_CmmTodofukenCode.Rows(i).Item("TodofukenName"), String).Equals("") Then
                        Me.cboTodoufuken.Items.Add(TblCmmTodofukenCode.M_CmmTodofukenCode.Rows(i).Item("TodofukenName"))
                    End If
                Next
            End If

            ' Each row's display-only Shichoson column is filled from its code through
            ' FindShichosonByCode. A blank or whitespace-only code gets an empty name.
            For i As Integer = 0 To TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count - 1
                If Not NullReplace.NStr(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(i).Item("ShichosonCode")).Trim.Equals("") Then
                    TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(i).Item("Shichoson") = _
                             FindShichosonByCode(CStr(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(i).Item("ShichosonCode")))
                Else
                    TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(i).Item("Shichoson") = ""
                End If
            Next
        End If
    End Sub

#End Region

#Region " ファンクションキーF6押下処理 "

    ''' <summary>
    ''' 行追加処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoshoInfoEntry_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        ' Redraw is turned off while rows are added and turned back on at the end of the Try
        ' block.
        Try
            Me.shtJigyoshoInfo.Redraw = False
            ' Maxrow starts as the last grid index. If that row is not blank, a blank row is
            ' appended and Maxrow moves to it, so Maxrow always points at a blank last row.
            Dim Maxrow As Integer = Me.shtJigyoshoInfo.MaxMRows - 1

            ' 空白行がない場合は追加する
            If funIsBlankRow(Maxrow) = False Then
                setInsertBlankRow()
                Maxrow += 1
            End If

            ' 空白行にシーク
            For i As Integer = 0 To Maxrow
                ' Moves the active position to the first row with an empty name, which can come
                ' before Maxrow. The details loaded next are always those of row Maxrow.
                If Me.shtJigyoshoInfo(i, JigyoshoInfoCol.Name, 0).Text.Equals("") Then
                    shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, 0, 0)
                    Exit For
                End If
            Next

            ' 空白行に必要なデータを追加
            AddDataToControl(Maxrow)

            ' 事業所名にフォーカスを設定
            Me.txtJigyoshoName.Focus()
            ' Row headers are rebuilt after the insert so the row-number captions match the new
            ' row count.
            CoulmNameAdd()  ' ヘッダー追加処理
            Me.shtJigyoshoInfo.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " ファンクションキーF7押下処理 "

    ''' <summary>
    ''' 行追加処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoshoInfoEntry_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        ' Inserts a row at the active position and loads it into the detail controls. It then
        ' enables the address function only for a non-blank row, and the copy function only for a
        ' row that is not the main location.
        Try
            Me.shtJigyoshoInfo.Redraw = False
            Dim addRow As Integer = -1

            ' 現在シークしている行位置に行追加
            addRow = Me.shtJigyoshoInfo.ActivePosition.MRow
            ' setInsertRow places the new row at addRow, so the same index is used to load the
            ' details and to test the row afterwards.
            Me.setInsertRow(addRow)

            ' 行追加
            Me.AddDataToControl(addRow)

            ' Headers are rebuilt before txtNumber is read, so the number shown is the new caption
            ' for the active row.
            Me.CoulmNameAdd()
            Me.txtNumber.Text = NullReplace.NStr(Me.shtJigyoshoInfo.RowHeaders(Me.shtJigyoshoInfo.ActivePosition.MRow, 0, 0).Caption) '行番号

            '空白行の判定
            If funIsBlankRow(addRow) = False Then
                '空白行ではない場合、住所入力を有効にする
                Me.EnabledFunctionAddress()
            Else
                '空白行の場合、住所入力を無効にする
                Me.DisabledFunctionAddress()
            End If

            '主たる事業所以外
            If Me.IsShuJigyosho(addRow) = False Then
                EnabledFunctionCopy()
            Else
                '主たる事業所
                DisabledFunctionCopy()
            End If

            Me.shtJigyoshoInfo.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " ファンクションキーF8押下処理 "

    Private Sub frmHtsJigyoshoInfoEntry_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            ' DeleteFlag stays True for the whole handler and is cleared in Finally, even when the
            ' user cancels.
            DeleteFlag = True

            ' Choosing Cancel exits before anything changes. The Finally block still re-enables F8
            ' and redraw.
            If UIUtil.ShowInfomationMessage("行を削除します。", _
                                            MessageBoxButtons.OKCancel, _
                                            MessageBoxIcon.Information, _
                                            False) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            ' Enter is sent to the sheet before the active row is read, and again at the end.
            Me.shtJigyoshoInfo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Enter)

            Me.shtJigyoshoInfo.Redraw = False

            Dim DeleteTarget As Integer = Me.shtJigyoshoInfo.ActivePosition.MRow

            ' 空白行？
            If funIsBlankRow(DeleteTarget) AndAlso _
                DeleteTarget = Me.shtJigyoshoInfo.MaxMRows - 1 Then
                ' The trailing blank row is never deleted, which keeps a blank row at the end of
                ' the grid.
                Me.shtJigyoshoInfo.Redraw = True
                Exit Sub
            End If

            ' F8 is disabled while the delete runs and re-enabled in Finally.
            Me.uclBaseFunction.F8Enabled = False
            Me.setDeleteRow(DeleteTarget)

            '最小行数になるまで空白行を追加する
            If Me.shtJigyoshoInfo.MaxMRows < 10 Then
                ' A delete removes exactly one row, so one blank row is enough to bring the grid
                ' back up to 10 rows. Example: 10 rows, delete one, 9 rows, add one blank row, 10
                ' rows.
                Me.setInsertBlankRow()
            End If

            ' After the delete, the active position may point to a different row. It is read again
            ' so the details, address function and copy function follow the row now selected.
            DeleteTarget = Me.shtJigyoshoInfo.ActivePosition.MRow

            Me.CoulmNameAdd()
            Me.AddDataToControl(DeleteTarget)

            '空白行の判定
            If funIsBlankRow(DeleteTarget) = False Then
                '空白行ではない場合、住所入力を有効にする
                Me.EnabledFunctionAddress()
            Else
                '空白行の場合、住所入力を無効にする
                Me.DisabledFunctionAddress()
            End If

            '主たる事業所以外
            If Me.IsShuJigyosho(DeleteTarget) = False Then
                EnabledFunctionCopy()
            Else
                '主たる事業所
                DisabledFunctionCopy()
            End If

            Me.shtJigyoshoInfo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Enter)

        Catch ex As Pap05Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            Me.uclBaseFunction.F8Enabled = True
            Me.shtJigyoshoInfo.Redraw = True
            DeleteFlag = False
        End Try
    End Sub

#End Region

#Region " 行削除処理 "

    ''' <summary>
    ''' 削除行の値を設定します。
    ''' </summary>
    ''' <param name="mIndex">対象事業所一覧データの行インデックス</param>
    ''' <remarks></remarks>
    Private Sub setDeleteRow(ByVal mIndex As Integer)


        ' iShurei stays -1 unless the former city representative row is found in the grid.
        Dim iShurei As Integer = -1
        Dim iShichoson As Integer
        Dim iJigyoshoNum As Integer
        Dim RowTarget As M_HtsJigyoshoInfoRow

        ' Deletes one location from both the table and the grid, renumbers the rows after it, and
        ' updates which rows act as head office and as representative for their city.
        Dim pkTgt As JigyoshoPrimaryKey = funGetJigyoshoPk(mIndex)
        Dim rowTgt As M_HtsJigyoshoInfoRow = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(pkTgt.JimushoID, _
                                                                                           pkTgt.NaibuID, _
                                                                                           pkTgt.JigyoshoNumber)
        Dim ShichosonCodeCopy As String = ""

        '削除行の市町村コードを取得する(２文字)
        If rowTgt.ShichosonCode.Length >= 2 Then
            ' The first two characters of the deleted row's city code are saved before the row is
            ' removed, because the row cannot be read after removal. They are used at the end to
            ' choose a new representative among rows whose codes share this prefix.
            ShichosonCodeCopy = rowTgt.ShichosonCode.Substring(0, 2)
        End If

        ' The table row is removed before the grid line, then the grid cells are re-initialised.
        TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.RemoveM_HtsJigyoshoInfoRow(rowTgt)
        Me.shtJigyoshoInfo.Controller.DeleteLine(mIndex)
        Me.shtJigyoshoInfo.Controller.InitCell()

        iJigyoshoNum = pkTgt.JigyoshoNumber

        ' Renumbers the table rows from the deleted row's position onward, starting from the
        ' deleted number. Example: with rows 1 to 5, deleting 3 leaves old rows 4 and 5 at table
        ' indexes 2 and 3, and they become 3 and 4.
        For i As Integer = pkTgt.JigyoshoNumber - 1 To TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count - 1
            RowTarget = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Item(i)
            For j As Integer = 0 To Me.shtJigyoshoInfo.MaxMRows - 1
                ' The grid row is found by its old key, including the number not yet changed, and
                ' its Number cell is updated before the table row itself is renumbered.
                If RowTarget.JimushoID = Me.shtJigyoshoInfo(j, JigyoshoInfoCol.JimushoID, 0).Value.ToString() AndAlso _
                    RowTarget.NaibuID = CInt(Me.shtJigyoshoInfo(j, JigyoshoInfoCol.NaibuID, 0).Value) AndAlso _
                    RowTarget.JigyoshoNumber = CInt(Me.shtJigyoshoInfo(j, JigyoshoInfoCol.Number, 0).Value) Then
                    Me.shtJigyoshoInfo(j, JigyoshoInfoCol.Number, 0).Value = iJigyoshoNum
                    Exit For
                End If
            Next
            RowTarget.JigyoshoNumber = iJigyoshoNum
            iJigyoshoNum += 1
        Next

        ' Deleting grid row 0 makes the row that moves up into position 0 the new head office,
        ' with type "0".
        If mIndex = 0 Then
            '主たる事業所を削除した場合、次の事業所を本社にする
            '本社を削除したときに従たる事業所であった行の種類を本社に設定する。

            pkTgt = funGetJigyoshoPk(mIndex)
            Dim RowNextJigyosho As M_HtsJigyoshoInfoRow = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber( _
                                                                                                pkTgt.JimushoID, _
                                                                                                pkTgt.NaibuID, _
                                                                                                pkTgt.JigyoshoNumber)

            RowNextJigyosho.Shurui = "0"
            If RowNextJigyosho.ShichosonCode <> "" Then
                '本社を削除した場合、同一市町村代表事業所を探す
                Dim strCriteria As String = String.Format("ShuJigyoshoKbn = 'True' AND ShichosonCode LIKE '{0}%' AND NOT JigyoshoNumber = {1}", _
                                                           RowNextJigyosho.ShichosonCode.Substring(0, 2), _
                                                           RowNextJigyosho.JigyoshoNumber)

                ' Finds rows already flagged as city representative whose city code starts with
                ' the same two characters as the new head office, excluding the new head office
                ' itself.
                Dim res As M_HtsJigyoshoInfoRow() = CType(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Select(strCriteria), M_HtsJigyoshoInfoRow())

                If res.Length > 0 Then
                    ' Only the first match loses its flag. Its grid row is then looked up by key
                    ' so that the change can be redrawn.
                    res(0).ShuJigyoshoKbn = False

                    '前の同一市町村代表事業所の代表者フラグを解除する。
                    For j As Integer = 0 To Me.shtJigyoshoInfo.MaxMRows - 1
                        If NullReplace.NStr(Me.shtJigyoshoInfo(j, JigyoshoInfoCol.JimushoID, 0).Value) = res(0).JimushoID AndAlso _
                            NullReplace.NInt(Me.shtJigyoshoInfo(j, JigyoshoInfoCol.NaibuID, 0).Value) = res(0).NaibuID AndAlso _
                            NullReplace.NInt(Me.shtJigyoshoInfo(j, JigyoshoInfoCol.Number, 0).Value) = res(0).JigyoshoNumber Then
                            iShurei = j
                            Exit For
                        End If
                    Next

                    If iShurei > -1 Then
                        ' The new head office takes the representative flag only when another
                        ' representative was found and cleared. Both rows are then redrawn.
                        Me.ShowDataToGrid(iShurei, res(0))
                    End If

                    '新規本社の代表者フラグをセット
                    ' 新規本社が同一市町村代表事業所だった
                    RowNextJigyosho.ShuJigyoshoKbn = True

                    ' 新規本社を画面へ表示する
                    Me.ShowDataToGrid(mIndex, RowNextJigyosho)
                End If
            End If
        End If

        '市町村コードを取得できた場合、新規同一市町村代表事業所の設定処理を行う。
        If ShichosonCodeCopy <> "" Then

            ' SetShuJigyosho picks a representative for the deleted row's code prefix and returns
            ' its grid index, or -1 when none is found.
            iShichoson = SetShuJigyosho(ShichosonCodeCopy)

            '同一市町村代表事業所が見つかった場合、画面に値をセットする。
            If iShichoson > -1 Then
                ' The grid index returned is turned into a key, and the table row found by that
                ' key is redrawn so the grid shows the new flag.
                pkTgt = funGetJigyoshoPk(iShichoson)
                Dim shichousonRow As M_HtsJigyoshoInfoRow = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber( _
                                                                                    pkTgt.JimushoID, _
                                                                                    pkTgt.NaibuID, _
                                                                                    pkTgt.JigyoshoNumber)
                Me.ShowDataToGrid(iShichoson, shichousonRow)
            End If
        End If
        ' DoEvents lets pending window messages run before control returns to the F8 handler.
        System.Windows.Forms.Application.DoEvents()
    End Sub

#End Region

#Region " ファンクションキーF9押下処理 "

    ''' <summary>
    ''' 番地選択処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoshoInfoEntry_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            Dim addressSelect As New frmHtsAddressSelect
            Dim rowIndex As Integer = 0
            Dim currentRow As M_HtsJigyoshoInfoRow
            Dim currentPk As JigyoshoPrimaryKey = Me.funGetJigyoshoPk(Me.shtJigyoshoInfo.ActivePosition.MRow)
            currentRow = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(currentPk.JimushoID, _
                                                                                                   currentPk.NaibuID, _
                                                                                                   currentPk.JigyoshoNumber)

            ' The dialog gets the active row's prefecture as its default, and the head office's
            ' prefecture taken from grid row 0.
            JigyoshoInfoDataHolder.DefaultTodofuken = currentRow.Todoufuken

            ' A blank row 0 means there is no head office, so an empty string is passed in place
            ' of a prefecture.
            If Not funIsBlankRow(0) Then
                currentPk = Me.funGetJigyoshoPk(0)
                currentRow = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(currentPk.JimushoID, _
                                                                                                   currentPk.NaibuID, _
                                                                                                   currentPk.JigyoshoNumber)
                JigyoshoInfoDataHolder.HonshaTodofuken = currentRow.Todoufuken
            Else
                JigyoshoInfoDataHolder.HonshaTodofuken = ""
            End If

            JigyoshoInfoDataHolder.HtsJigyoshoInfoEntryResult = HtsJigyoshoInfoEntryResult
            ' The entry result is passed to the dialog through JigyoshoInfoDataHolder, and the
            ' table is read back from the holder after the modal dialog closes.
            FormController.Instance.ShowDialog(addressSelect, Me, JigyoshoInfoDataHolder)

            ' TblHtsJigyoshoInfo is replaced with the table held after the dialog, so later key
            ' lookups use the rows the dialog returned.
            TblHtsJigyoshoInfo = JigyoshoInfoDataHolder.HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData

            ' Every table row is redrawn at the grid row with the same index, which relies on
            ' table order matching grid order.
            For i As Integer = 0 To TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows.Count - 1
                ShowDataToGrid(i, TblHtsJigyoshoInfo.M_HtsJigyoshoInfo(i))
            Next

            rowIndex = Me.shtJigyoshoInfo.ActivePosition.MRow

            ' Copying is offered only when the active row is not the main location, as in the F7
            ' and F8 handlers.
            If Not Me.IsShuJigyosho(rowIndex) Then
                EnabledFunctionCopy()
            Else
                DisabledFunctionCopy()
            End If
        Catch ex As Pap05Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
