' Drives an editable grid of Jigyosho rows on an entry form. The loaded result tables are padded
' to ten rows and painted into the grid. Each grid row keeps its three key values in hidden cells,
' so later steps can find the matching table row. Entering a cell loads that row into the edit
' controls and toggles the F9 and SF8 keys. Committing the controls builds a detached row, merges
' it into the table row, redraws the grid and keeps one blank row at the end, while ShuJigyoshoKbn
' is kept per two-character ShichosonCode prefix.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsJigyoshoInfoEntry
    Inherits HtsBase

    '事業所条件検索結果

    '事業所情報

    '基本情報データテーブル型

    '国税謝礼先情報テーブル型

#Region "初期処理"

    ''' <summary>
    ''' Sets the caption and enabled state of each plain and shifted function key, with a blank
    ''' caption for every disabled key. F9 depends on whether funIsBlankRow finds data in the active
    ''' row, and SF8 on IsShuJigyosho for that row. Both read the grid's hidden key cells, so this
    ''' needs the grid and TblHtsJigyoshoInfo already filled.
    ''' </summary>
    Private Sub InitFunctionButton()

        With Me.uclBaseFunction
            .F1Enabled = True
            .F1KeyText = "ヘルプ"
            .F2Enabled = False
            .F2KeyText = ""
            .F3Enabled = False
            .F3KeyText = ""
            .F4Enabled = False
            .F4KeyText = ""
            .F5Enabled = False
            .F5KeyText = ""
            .F6Enabled = True
            .F6KeyText = "行追加"
            .F7Enabled = True
            .F7KeyText = "行挿入"
            .F8Enabled = True
            .F8KeyText = "行削除"
            If funIsBlankRow(Me.shtJigyoshoInfo.ActivePosition.MRow) = False Then
                .F9Enabled = True
                .F9KeyText = "申告住所 選　択 "
            Else
                .F9Enabled = False
                .F9KeyText = ""
            End If
            .F10Enabled = True
            .F10KeyText = "確認"
            .F11Enabled = False
            .F11KeyText = ""
            .F12Enabled = True
            .F12KeyText = "終了"
            .SF12KeyText = ""
            .SF12Enabled = False
            .SF1KeyText = "項目ﾍﾙﾌﾟ"
            .SF1Enabled = True
            .SF2Enabled = False
            .SF2KeyText = ""
            .SF3Enabled = False
            .SF3KeyText = ""
            .SF4Enabled = False
            .SF4KeyText = ""
            .SF5Enabled = True
            .SF5KeyText = "本社移転"
            .SF6Enabled = True
            .SF6KeyText = "明細前進"
            .SF7Enabled = True
            .SF7KeyText = "明細後退"
            If IsShuJigyosho(Me.shtJigyoshoInfo.ActivePosition.MRow) = False Then
                .SF8Enabled = True
                .SF8KeyText = "行複写"
            Else
                .SF8Enabled = False
                .SF8KeyText = ""
            End If
            .SF9Enabled = False
            .SF9KeyText = ""
            .SF10Enabled = False
            .SF10KeyText = ""
            .SF11Enabled = False
            .SF11KeyText = ""
            .SF12Enabled = False
            .SF12KeyText = ""


        End With


    End Sub


    ''' <summary>
    ''' These four helpers switch only F9 or SF8 and leave the other keys as InitFunctionButton set
    ''' them. Their captions must match the ones used there.
    ''' </summary>
    Private Sub EnabledFunctionAddress()
        Me.uclBaseFunction.F9Enabled = True
        Me.uclBaseFunction.F9KeyText = "申告住所 選　択 "
    End Sub

    Private Sub DisabledFunctionAddress()
        Me.uclBaseFunction.F9Enabled = False
        Me.uclBaseFunction.F9KeyText = ""
    End Sub

    Private Sub EnabledFunctionCopy()
        Me.uclBaseFunction.SF8Enabled = True
        Me.uclBaseFunction.SF8KeyText = "行複写"
    End Sub

    Private Sub DisabledFunctionCopy()
        Me.uclBaseFunction.SF8Enabled = False
        Me.uclBaseFunction.SF8KeyText = ""
    End Sub

    ''' <summary>
    ''' Rebuilds a row key from the hidden grid columns JimushoID, NaibuID and Number that
    ''' ShowDataToGrid writes. The result is exactly what FindByJimushoIDNaibuIDJigyoshoNumber
    ''' needs, so the hidden cells must stay in step with the table.
    ''' </summary>
    Private Function funGetJigyoshoPk(Optional ByVal mIndex As Integer = -1) As JigyoshoPrimaryKey
        Dim intMRow As Integer
        Dim drwGetPk As New JigyoshoPrimaryKey

        ' The default -1 means the active grid row; any other value is taken as a grid row index.
        If mIndex = -1 Then
            With Me.shtJigyoshoInfo
                intMRow = .ActivePosition.MRow
                drwGetPk.JimushoID = .Item(intMRow, JigyoshoInfoCol.JimushoID, 0).Value.ToString  '事務所ID
                drwGetPk.NaibuID = CInt(.Item(intMRow, JigyoshoInfoCol.NaibuID, 0).Value)  '内部ID
                drwGetPk.JigyoshoNumber = CInt(.Item(intMRow, JigyoshoInfoCol.Number, 0).Value)  '事業所番号
            End With
        Else
            With Me.shtJigyoshoInfo
                drwGetPk.JimushoID = .Item(mIndex, JigyoshoInfoCol.JimushoID, 0).Value.ToString  '事務所ID
                drwGetPk.NaibuID = CInt(.Item(mIndex, JigyoshoInfoCol.NaibuID, 0).Value)  '内部ID
                drwGetPk.JigyoshoNumber = CInt(.Item(mIndex, JigyoshoInfoCol.Number, 0).Value)  '事業所番号
            End With
        End If

        Return drwGetPk
    End Function

    ''' <summary>
    ''' Takes the three tables from HtsJigyoshoInfoEntryResult, pads the Jigyosho table and paints
    ''' every row into the grid. Redraw stays off during the fill so the grid repaints once at the
    ''' end.
    ''' </summary>
    Private Sub AddDataToGrid()

        '事業所情報
        Me.TblHtsJigyoshoInfo = Me.HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData

        '基本情報
        Me.TblHtsBasicInfo = Me.HtsJigyoshoInfoEntryResult.HtsBasicInfoData

        '国税謝礼先情報データテーブル
        Me.TblCmmKomonsakiInfo = Me.HtsJigyoshoInfoEntryResult.CmmKomonsakiInfoData

        '画面の描画停止
        Me.Cursor = Cursors.WaitCursor

        Dim drwSetBlankRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        ' Pads the table up to ten rows. With 3 loaded rows, ii runs 3 to 9 and adds rows numbered
        ' 4 through 10; with 10 or more rows the body never runs. Padding rows take JimushoID and
        ' NaibuID from the user context.
        For ii As Integer = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count To 9
            drwSetBlankRow = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
            drwSetBlankRow.JimushoID = UserContext.JimushoID
            drwSetBlankRow.NaibuID = UserContext.Komonsaki.NaibuID
            drwSetBlankRow.JigyoshoNumber = ii + 1
            Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(drwSetBlankRow)
        Next

        Me.shtJigyoshoInfo.Redraw = False

        ' The grid row count follows the table, so grid row ii shows table row ii in the loop
        ' below. InitCell runs after resizing and before any value is written.
        Me.shtJigyoshoInfo.MaxMRows = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count

        Me.shtJigyoshoInfo.Controller.InitCell()

        For ii As Integer = 0 To Me.shtJigyoshoInfo.MaxMRows - 1
            ShowDataToGrid(ii, Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo(ii))
        Next

        ' Keeps a blank last row available for new input: if the last row already has data, one
        ' more blank row is appended.
        If funIsBlankRow(Me.shtJigyoshoInfo.MaxMRows - 1) = False Then
            setInsertBlankRow()
        End If

        Me.shtJigyoshoInfo.Redraw = True

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Appends one blank row to both the table and the grid and returns it. Its number is computed
    ''' before the row is added, so it is one past the current maximum. The grid line is added and
    ''' initialised before ShowDataToGrid writes the key cells that later lookups depend on.
    ''' </summary>
    Private Function setInsertBlankRow() As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow

        Dim drwSetBlankRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow

        Dim intMRow As Integer

        drwSetBlankRow = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
        drwSetBlankRow.JimushoID = UserContext.JimushoID
        drwSetBlankRow.NaibuID = UserContext.Komonsaki.NaibuID
        drwSetBlankRow.JigyoshoNumber = getLargestJigyoshoID()

        Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(drwSetBlankRow)

        '空行を追加
        Me.shtJigyoshoInfo.Controller.AddLine()
        Me.shtJigyoshoInfo.Controller.InitCell()

        intMRow = Me.shtJigyoshoInfo.MaxMRows - 1

        ShowDataToGrid(intMRow, drwSetBlankRow)

        Return drwSetBlankRow
    End Function

    ''' <summary>
    ''' Returns one more than the highest JigyoshoNumber among rows whose JimushoID and NaibuID
    ''' match the user context; rows with other keys are ignored. Numbers 1 to 10 give 11, and a
    ''' missing or empty table gives 1.
    ''' </summary>
    Private Function getLargestJigyoshoID() As Integer

        Dim IntMaxNumber As Integer = 0

        If IsNothing(TblHtsJigyoshoInfo) = False AndAlso TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count > 0 Then
            For ii As Integer = 0 To Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count - 1
                Dim drwChekcdata As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
                drwChekcdata = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo(ii)
                If drwChekcdata.JimushoID = UserContext.JimushoID AndAlso _
                    drwChekcdata.NaibuID = UserContext.Komonsaki.NaibuID AndAlso _
                    drwChekcdata.JigyoshoNumber > IntMaxNumber Then
                    IntMaxNumber = drwChekcdata.JigyoshoNumber
                End If
            Next
        End If
        IntMaxNumber = IntMaxNumber + 1
        Return IntMaxNumber
    End Function

    ''' <summary>
    ''' Treats a row as blank when the key read from grid row mIndex (or the active row for -1)
    ''' finds no table row, or when the found row has every listed input field null. ShuJigyoshoKbn,
    ''' ShichosonCode, NTel and Jugyoshasu2 are not tested, so a row holding only those still counts
    ''' as blank.
    ''' </summary>
    Private Function funIsBlankRow(ByVal mIndex As Integer) As Boolean
        Dim drwFindedData As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        Dim drwGetPk As New JigyoshoPrimaryKey

        Dim blnIsBlankRow As Boolean = False

        drwGetPk = funGetJigyoshoPk(mIndex)

        ' The lookup goes through the grid's key cells, so a grid row whose hidden keys were never
        ' written cannot be matched to its data.
        drwFindedData = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(drwGetPk.JimushoID, drwGetPk.NaibuID, drwGetPk.JigyoshoNumber)

        If IsNothing(drwFindedData) = False Then

            With drwFindedData
                If .IsJigyoshoNameNull = True AndAlso .IsTodoufukenNull = True AndAlso .IsShichosonNull = True AndAlso _
                 .IsAddressNull = True AndAlso .IsTelNull = True AndAlso .IsShuruiNull = True AndAlso .IsTsukisuNull = True AndAlso _
                 .IsMatsujitsuKbnNull = True AndAlso _
                 .IsJugyoshasuNull = True AndAlso _
                 .IsJuminzeiNull = True AndAlso .IsJuminzeiKbnNull = True AndAlso _
                 .IsJigyozeiNull = True AndAlso .IsJigyozeiKbnNull = True AndAlso _
                 .IsJigyoshosuNull = True AndAlso .IsJigyoshosuKbnNull = True Then

                    blnIsBlankRow = True
                End If

            End With

        Else
            blnIsBlankRow = True
        End If
        Return blnIsBlankRow
    End Function


    ''' <summary>
    ''' Writes one data row into grid row mIndex. Null text shows as an empty string and null
    ''' amounts as Nothing. The three key cells are written unconditionally and last, which lets
    ''' funGetJigyoshoPk find this row again.
    ''' </summary>
    Private Sub ShowDataToGrid(ByVal mIndex As Integer, ByVal drwHtsJigyoshoInfoRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow)

        With Me.shtJigyoshoInfo

            If drwHtsJigyoshoInfoRow.IsJigyoshoNameNull = False Then
                .Item(mIndex, JigyoshoInfoCol.Name, 0).Value = drwHtsJigyoshoInfoRow.JigyoshoName
            Else
                .Item(mIndex, JigyoshoInfoCol.Name, 0).Value = ""
            End If

            ' True shows as "*"; False and null both show an empty cell.
            If drwHtsJigyoshoInfoRow.IsShuJigyoshoKbnNull = False Then
                If drwHtsJigyoshoInfoRow.ShuJigyoshoKbn = True Then
                    .Item(mIndex, JigyoshoInfoCol.ShuJigyosho, 0).Value = "*"
                Else
                    .Item(mIndex, JigyoshoInfoCol.ShuJigyosho, 0).Value = ""
                End If
            Else
                .Item(mIndex, JigyoshoInfoCol.ShuJigyosho, 0).Value = ""
            End If

            If drwHtsJigyoshoInfoRow.IsTodoufukenNull = False OrElse drwHtsJigyoshoInfoRow.IsShichosonNull = False OrElse _
                drwHtsJigyoshoInfoRow.IsAddressNull = False Then

                .Item(mIndex, JigyoshoInfoCol.Address, 0).Value = drwHtsJigyoshoInfoRow.Todoufuken.TrimEnd &
                                            drwHtsJigyoshoInfoRow.Shichoson.TrimEnd &
                                            drwHtsJigyoshoInfoRow.Address
            Else
                .Item(mIndex, JigyoshoInfoCol.Address, 0).Value = ""
            End If

            If drwHtsJigyoshoInfoRow.IsJigyozeiNull = False Then
                .Item(mIndex, JigyoshoInfoCol.Jigyozei, 0).Value = drwHtsJigyoshoInfoRow.Jigyozei
            Else
                ' Nothing empties the numeric cell instead of showing zero, so a null amount stays
                ' distinguishable from 0.
                .Item(mIndex, JigyoshoInfoCol.Jigyozei, 0).Value = Nothing
            End If

            If drwHtsJigyoshoInfoRow.IsJigyoshosuNull = False Then
                .Item(mIndex, JigyoshoInfoCol.Jigyoshosu, 0).Value = drwHtsJigyoshoInfoRow.Jigyoshosu
            Else
                .Item(mIndex, JigyoshoInfoCol.Jigyoshosu, 0).Value = Nothing
            End If

            If drwHtsJigyoshoInfoRow.IsJuminzeiNull = False Then
                .Item(mIndex, JigyoshoInfoCol.Juminzei, 0).Value = drwHtsJigyoshoInfoRow.Juminzei
            Else
                .Item(mIndex, JigyoshoInfoCol.Juminzei, 0).Value = Nothing
            End If

            .Item(mIndex, JigyoshoInfoCol.JimushoID, 0).Value = drwHtsJigyoshoInfoRow.JimushoID
            .Item(mIndex, JigyoshoInfoCol.NaibuID, 0).Value = drwHtsJigyoshoInfoRow.NaibuID
            .Item(mIndex, JigyoshoInfoCol.Number, 0).Value = drwHtsJigyoshoInfoRow.JigyoshoNumber

        End With
    End Sub


#End Region

#Region "内部処理"

    ''' <summary>
    ''' Runs on every cell entry: it records the active row and column, loads that row into the edit
    ''' controls through AddDataToControl, and re-evaluates F9 and SF8 for the row. Any exception is
    ''' turned into a generic error message, so it does not propagate out of the event.
    ''' </summary>
    Private Sub shtJigyoshoInfo_EnteredCell(sender As Object, e As EventArgs) Handles shtJigyoshoInfo.EnteredCell

        Try

            Dim intMRow As Integer
            intMRow = Me.shtJigyoshoInfo.ActivePosition.MRow
            ' CurrentColumn is reused by setModifiedDataToGrid, so the cursor keeps its column
            ' when it moves down after a commit.
            Me.CurrentColumn = Me.shtJigyoshoInfo.ActivePosition.Column

            AddDataToControl(intMRow)

            If funIsBlankRow(intMRow) = False Then
                EnabledFunctionAddress()
            Else
                DisabledFunctionAddress()
            End If

            If IsShuJigyosho(intMRow) = False Then
                EnabledFunctionCopy()
            Else
                DisabledFunctionCopy()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Commits the edit controls for the active row. It builds a detached row from the controls,
    ''' with keys read from the grid, and lets setUpdateRow merge it into the stored table row. It
    ''' then redraws the grid row from the detached copy and advances the cursor.
    ''' </summary>
    Private Sub setModifiedDataToGrid()

        Dim drwSetUpdateRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow

        Dim intMRow As Integer
        'カーソルを取得
        With Me.shtJigyoshoInfo.ActivePosition
            '現在のカーソルのMrowを取得
            intMRow = .MRow

            '行情報を新規作成
            drwSetUpdateRow = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()

            'キー項目を取得
            With Me.shtJigyoshoInfo
                ' NewM_HtsJigyoshoInfoRow does not add the row to the table; this copy only
                ' carries the same key, and only setUpdateRow changes stored data.
                drwSetUpdateRow.JimushoID = .Item(intMRow, JigyoshoInfoCol.JimushoID, 0).Value.ToString  '事務所ID
                drwSetUpdateRow.NaibuID = CInt(.Item(intMRow, JigyoshoInfoCol.NaibuID, 0).Value)  '内部ID
                drwSetUpdateRow.JigyoshoNumber = CInt(.Item(intMRow, JigyoshoInfoCol.Number, 0).Value)  '事業所番号
            End With

            With drwSetUpdateRow

                ' Empty control text is stored as null rather than an empty string, which is what
                ' funIsBlankRow tests for.
                If Me.txtJigyoshoName.Text.Equals("") = False Then
                    .JigyoshoName = Me.txtJigyoshoName.Text
                Else
                    .SetJigyoshoNameNull()
                End If

                If Me.cboTodoufuken.Text.Equals("") = False Then
                    .Todoufuken = Me.cboTodoufuken.Text
                Else
                    .SetTodoufukenNull()
                End If

                If Me.cboShichoson.Text.Equals("") = False Then
                    .Shichoson = Me.cboShichoson.Text
                    ' ShichosonCode comes from the Description of the selected item. Its first two
                    ' characters drive the ShuJigyoshoKbn handling in setUpdateRow.
                    .ShichosonCode = CStr(Me.cboShichoson.Items(Me.cboShichoson.SelectedIndex).Description)
                Else
                    .SetShichosonNull()
                    .SetShichosonCodeNull()
                End If

                If Me.txtAddress.Text.Equals("") = False Then
                    .Address = Me.txtAddress.Text
                Else
                    .SetAddressNull()
                End If

                ' NTel is assigned from DBValue with no empty check, and setUpdateRow reads
                ' txtTel.DBValue again instead of this copy.
                .NTel = Me.txtTel.DBValue

                If Me.cboShurui.Text.Equals("") = False Then
                    ' Shurui stores the selected index as text, so the item order of cboShurui
                    ' defines the stored values; the third item stores "2".
                    .Shurui = Me.cboShurui.SelectedIndex.ToString
                Else
                    .SetShuruiNull()
                End If

                ' Numeric boxes hold Nothing when empty, which maps to null; any other value is
                ' converted with CInt or CDec.
                If Me.txtTsukisu.Value IsNot Nothing Then
                    .Tsukisu = CInt(Me.txtTsukisu.Value)
                Else
                    .SetTsukisuNull()
                End If

                If Me.cboMatsujitsuKbn.Text.Equals("") = False Then
                    ' Only item values "0" and "1" map to False and True; any other value leaves
                    ' MatsujitsuKbn unassigned on the new row.
                    If Me.cboMatsujitsuKbn.SelectedItem.Value.ToString = "0" Then
                        .MatsujitsuKbn = False
                    ElseIf Me.cboMatsujitsuKbn.SelectedItem.Value.ToString = "1" Then
                        .MatsujitsuKbn = True
                    End If

                Else
                    .SetMatsujitsuKbnNull()
                End If

                If Me.txtJugyoshasu.Value IsNot Nothing Then
                    .Jugyoshasu = CDec(Me.txtJugyoshasu.Value)
                Else
                    .SetJugyoshasuNull()
                End If

                If Me.txtJigyozei.Value IsNot Nothing Then
                    .Jigyozei = CDec(Me.txtJigyozei.Value)
                Else
                    .SetJigyozeiNull()
                End If
                ' Each Kbn flag records the matching box's IsOverWrite state and is set even when
                ' the amount itself is null.
                .JigyozeiKbn = Me.txtJigyozei.IsOverWrite

                If Me.txtJigyoshosu.Value IsNot Nothing Then
                    .Jigyoshosu = CDec(Me.txtJigyoshosu.Value)
                Else
                    .SetJigyoshosuNull()
                End If
                .JigyoshosuKbn = Me.txtJigyoshosu.IsOverWrite


                If Me.txtJuminzei.Value IsNot Nothing Then
                    .Juminzei = CDec(Me.txtJuminzei.Value)
                Else
                    .SetJuminzeiNull()
                End If
                .JuminzeiKbn = Me.txtJuminzei.IsOverWrite
                ' Jugyoshasu2 comes from a form property, not from an edit control.
                .Jugyoshasu2 = Me.Jugyoshasu2


            End With

            ' The merge must come before the redraw, because setUpdateRow sets ShuJigyoshoKbn on
            ' this detached row, which ShowDataToGrid then displays as "*" or blank.
            setUpdateRow(intMRow, drwSetUpdateRow)

            ShowDataToGrid(intMRow, drwSetUpdateRow)
            '最後の行に入力があれば空行を追加

            If intMRow = Me.shtJigyoshoInfo.MaxMRows - 1 AndAlso funIsBlankRow(intMRow) = False Then
                ' Data committed into the last grid row appends a fresh blank row, so MaxMRows
                ' grows by one and the move below lands on that new row.
                setInsertBlankRow()
            End If

            ' Moves one row down in the column recorded at cell entry; when no row lies below, the
            ' cursor stays where it is.
            If intMRow < Me.shtJigyoshoInfo.MaxMRows - 1 Then
                '一行下へ移動
                Me.shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(intMRow + 1, Me.CurrentColumn, 0)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Merges a detached row, field by field, into the table row whose key sits in grid row mIndex,
    ''' turning nulls into Set...Null calls. After the address fields it maintains ShuJigyoshoKbn
    ''' per two-character ShichosonCode prefix and redraws any other grid row whose flag changes. It
    ''' also updates the detached row's flag so the caller can display it.
    ''' </summary>
    Private Sub setUpdateRow(ByVal mIndex As Integer, ByVal drwModifiedRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow)

        Dim drwSetUpdateRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        Dim drwGetPk As New JigyoshoPrimaryKey
        Dim intOldNumber As Integer
        Dim strOldStadd As String = ""
        Dim strModifiedStadd As String = ""
        Dim intFindShuJigyoshoIndex As Integer
        Dim strFilterText As String
        Dim drwJigyoshoByStadd As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow()

        Dim drwFindShuJigyoshoToBekari As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow

        drwGetPk = funGetJigyoshoPk(mIndex)

        drwSetUpdateRow = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(drwGetPk.JimushoID, drwGetPk.NaibuID, drwGetPk.JigyoshoNumber)
        strFilterText = ""
        strOldStadd = ""
        strModifiedStadd = ""
        intFindShuJigyoshoIndex = -1
        ' Keeps this row's number before any change, so the Select filters below can leave this
        ' row out.
        intOldNumber = drwGetPk.JigyoshoNumber
        With drwModifiedRow
            If .IsJigyoshoNameNull = False Then
                drwSetUpdateRow.JigyoshoName = .JigyoshoName
            Else
                drwSetUpdateRow.SetJigyoshoNameNull()
            End If

            ' Reads the old prefix before ShichosonCode is overwritten below; if these steps were
            ' swapped, the old and new prefixes would always compare equal. Substring(0, 2) takes
            ' the first two characters, so "13101" gives "13".
            If drwSetUpdateRow.IsShichosonCodeNull = False Then
                strOldStadd = drwSetUpdateRow.ShichosonCode.Substring(0, 2)
            End If

            If .IsShichosonCodeNull = False Then
                strModifiedStadd = .ShichosonCode.Substring(0, 2)
            End If

            If .IsTodoufukenNull = False Then
                drwSetUpdateRow.Todoufuken = .Todoufuken
            Else
                drwSetUpdateRow.SetTodoufukenNull()
            End If

            If .IsShichosonNull = False Then
                drwSetUpdateRow.Shichoson = .Shichoson
            Else
                drwSetUpdateRow.SetShichosonNull()
            End If

            If .IsShichosonCodeNull = False Then
                drwSetUpdateRow.ShichosonCode = .ShichosonCode
            Else
                drwSetUpdateRow.SetShichosonCodeNull()
            End If

            ' When SF8Flag is True, the prefix handling is skipped and the stored row is marked
            ' not main, while the detached row's flag is left as built.
            If Me.SF8Flag = False Then
                ' This evaluates (strOldStadd = strModifiedStadd) = False, so the branch runs only
                ' when the prefix changed.
                If strOldStadd = strModifiedStadd = False Then

                    ' Grid row 0 takes precedence: when its prefix changes, it becomes main for
                    ' the new prefix and demotes another main row with that prefix.
                    If mIndex = 0 Then

                        If strModifiedStadd <> "" Then
                            '変更前の主な事業所の「主な事業所区分」をクリアする（TRUE->FALSE)
                            strFilterText = "ShuJigyoshoKbn = 'True'" & " AND ShichosonCode LIKE '" & strModifiedStadd & "%'" & " AND " & "NOT JigyoshoNumber = " & intOldNumber.ToString
                            ' Selects rows flagged main whose code starts with the new prefix,
                            ' excluding only this row's number. For example, with new prefix "27",
                            ' a row numbered 4 flagged main with code "27100" matches and, as the
                            ' first match, has its flag cleared.
                            drwJigyoshoByStadd = CType(Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Select(strFilterText), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow())
                            If drwJigyoshoByStadd.Length > 0 Then
                                drwJigyoshoByStadd(0).ShuJigyoshoKbn = False
                                ' Finds the demoted row by the grid's hidden key cells and stops
                                ' at the first match, so only that grid row is redrawn. If no grid
                                ' row matches, nothing is redrawn.
                                For ii As Integer = 0 To Me.shtJigyoshoInfo.MaxMRows - 1
                                    With Me.shtJigyoshoInfo
                                        If NullReplace.NStr(.Item(ii, JigyoshoInfoCol.JimushoID, 0).Value) = drwJigyoshoByStadd(0).JimushoID AndAlso _
                                            NullReplace.NInt(.Item(ii, JigyoshoInfoCol.NaibuID, 0).Value) = drwJigyoshoByStadd(0).NaibuID AndAlso _
                                            NullReplace.NInt(.Item(ii, JigyoshoInfoCol.Number, 0).Value) = drwJigyoshoByStadd(0).JigyoshoNumber Then
                                            intFindShuJigyoshoIndex = ii
                                        End If
                                    End With

                                    If intFindShuJigyoshoIndex > -1 Then
                                        Exit For
                                    End If
                                Next
                                If (intFindShuJigyoshoIndex > -1) Then
                                    ShowDataToGrid(intFindShuJigyoshoIndex, drwJigyoshoByStadd(0))
                                End If
                            End If
                        End If

                        '新たに「主な事業所」に設定する
                        drwModifiedRow.ShuJigyoshoKbn = True
                        ' Row 0 is flagged main here even when the new prefix is empty.
                        drwSetUpdateRow.ShuJigyoshoKbn = True

                        If strOldStadd <> "" Then
                            ' This row has left the old prefix, so SetShuJigyosho is called with
                            ' it. A return of -1 means there is no grid row to redraw; otherwise
                            ' that row is redrawn from the table through its key.
                            intFindShuJigyoshoIndex = SetShuJigyosho(strOldStadd)

                            If intFindShuJigyoshoIndex > -1 Then
                                drwGetPk = funGetJigyoshoPk(intFindShuJigyoshoIndex)
                                drwFindShuJigyoshoToBekari = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(drwGetPk.JimushoID, drwGetPk.NaibuID, drwGetPk.JigyoshoNumber)
                                ShowDataToGrid(intFindShuJigyoshoIndex, drwFindShuJigyoshoToBekari)
                            End If
                        End If

                    Else

                        If strModifiedStadd <> "" Then

                            ' Any row other than 0 becomes main only when no other row with the
                            ' new prefix is already main. An empty new prefix assigns neither flag
                            ' here, so the stored row keeps its previous flag.
                            strFilterText = "ShuJigyoshoKbn = 'True'" & " AND ShichosonCode LIKE '" & strModifiedStadd & "%'" & " AND " & "NOT JigyoshoNumber = " & intOldNumber.ToString
                            drwJigyoshoByStadd = CType(Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Select(strFilterText), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow())
                            If drwJigyoshoByStadd.Length > 0 Then
                                drwModifiedRow.ShuJigyoshoKbn = False
                                drwSetUpdateRow.ShuJigyoshoKbn = False
                            Else
                                drwModifiedRow.ShuJigyoshoKbn = True
                                drwSetUpdateRow.ShuJigyoshoKbn = True
                            End If
                        End If

                        If strOldStadd <> "" Then

                            intFindShuJigyoshoIndex = SetShuJigyosho(strOldStadd)

                            If intFindShuJigyoshoIndex > -1 Then
                                drwGetPk = funGetJigyoshoPk(intFindShuJigyoshoIndex)
                                drwFindShuJigyoshoToBekari = Me.TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(drwGetPk.JimushoID, drwGetPk.NaibuID, drwGetPk.JigyoshoNumber)

                                ShowDataToGrid(intFindShuJigyoshoIndex, drwFindShuJigyoshoToBekari)
                            End If
                        End If
                    End If
                Else

                    ' With the prefix unchanged, the stored flag is copied to the detached row so
                    ' the redraw shows the same mark.
                    drwModifiedRow.ShuJigyoshoKbn = drwSetUpdateRow.ShuJigyoshoKbn

                End If
            Else
                drwSetUpdateRow.ShuJigyoshoKbn = False
            End If

            If .IsAddressNull = False Then
                drwSetUpdateRow.Address = .Address
            Else
                drwSetUpdateRow.SetAddressNull()
            End If

            ' NTel is taken from the control again rather than from the detached row.
            drwSetUpdateRow.NTel = Me.txtTel.DBValue

            If .IsShuruiNull = False Then
                drwSetUpdateRow.Shurui = .Shurui
            Else
                drwSetUpdateRow.SetShuruiNull()
            End If

            If .IsTsukisuNull = False Then
                drwSetUpdateRow.Tsukisu = .Tsukisu
            Else
                drwSetUpdateRow.SetTsukisuNull()
            End If

            If .IsMatsujitsuKbnNull = False Then
                drwSetUpdateRow.MatsujitsuKbn = .MatsujitsuKbn
            Else
                drwSetUpdateRow.SetMatsujitsuKbnNull()
            End If

            If .IsJugyoshasuNull = False Then
                drwSetUpdateRow.Jugyoshasu = .Jugyoshasu
            Else
                drwSetUpdateRow.SetJugyoshasuNull()
            End If

            If .IsJigyozeiNull = False Then
                drwSetUpdateRow.Jigyozei = .Jigyozei
            Else
                drwSetUpdateRow.SetJigyozeiNull()
            End If


            ' The Kbn flags and Jugyoshasu2 follow the same rule as the other copied fields: a
            ' null value becomes a Set...Null call on the stored row.
            If .IsJigyozeiKbnNull = False Then
                drwSetUpdateRow.JigyozeiKbn = .JigyozeiKbn
            Else
                drwSetUpdateRow.SetJigyozeiKbnNull()
            End If


            If .IsJigyoshosuNull = False Then
                drwSetUpdateRow.Jigyoshosu = .Jigyoshosu
            Else
                drwSetUpdateRow.SetJigyoshosuNull()
            End If


            If .IsJigyoshosuKbnNull = False Then
                drwSetUpdateRow.JigyoshosuKbn = .JigyoshosuKbn
            Else
                drwSetUpdateRow.SetJigyoshosuKbnNull()
            End If

            If .IsJuminzeiNull = False Then
                drwSetUpdateRow.Juminzei = .Juminzei
            Else
                drwSetUpdateRow.SetJuminzeiNull()
            End If

            If .IsJuminzeiKbnNull = False Then
                drwSetUpdateRow.JuminzeiKbn = .JuminzeiKbn
            Else
                drwSetUpdateRow.SetJuminzeiKbnNull()
            End If

            If .IsJugyoshasu2Null = False Then
                drwSetUpdateRow.Jugyoshasu2 = .Jugyoshasu2
            Else
                drwSetUpdateRow.SetJugyoshasu2Null()
            End If

        End With


    End Sub
#End Region
End Class
