' Moves municipal payment-slip records between the typed table tblHtsC20x03x.M_HtsC20x03 and the
' ElTabelle sheet shtYoteiNofushoShichoson, and supplies the bank-name guide for that sheet. Each
' record takes a pair of sheet columns with its fields laid down the rows: record r uses even
' column (r+1)*2 and the odd column to its right, so record 0 starts at column 2. SetDataToSheet
' fills the sheet and the five municipality total boxes, and SetSheetToData copies edits back.
' SetSheetToData rebuilds each record's Kbn flags from the write-only state that SetDataToSheet
' gave each overridable cell, so both methods must use the same cell positions. AddRecord widens
' the sheet by cloning the column pair 2–3, and ShowNofuBankNameGuide hands the guide observer the
' DataSet built by CreateKomosakiBankGuideDataSet.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025.MstUtility.CommonModule
Imports Jalnorex.Pap05.Hts.Data2025.CmmAgent
Imports Jalnorex.Pap05.Hts.Data2025.CmmAgent.GetDbStringCollectionClass
Imports Jalnorex.Pap05.Framework.Common.Utility
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI2025.Common
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Win
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Libraly.Sys
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.Input

Partial Public Class frmHtsYoteiNofushoShichosonInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2

    ''' <summary>
    ''' Fills the sheet from the current records and never adds columns, so the sheet must already
    ''' hold a column pair for every record. For a cell whose record can override a master value,
    ''' the write-only state set here tells SetSheetToData whether the record's Kbn flag was True.
    ''' </summary>
    Private Sub SetDataToSheet()

        ' The header cell at column 0, row 10 shows the output kind from the first record only. It
        ' is blanked when there are no records or when that value is null.
        If Me.tblHtsC20x03x.M_HtsC20x03.Rows.Count = 0 OrElse Me.tblHtsC20x03x.M_HtsC20x03(0).IsNofuMeiNull() Then
            Me.shtYoteiNofushoShichoson(0, 10).[Text] = ""
        Else
            Me.shtYoteiNofushoShichoson(0, 10).[Text] = Me.tblHtsC20x03x.M_HtsC20x03(0).NofuMei
        End If

        ' Record r is written to column (r+1)*2, so record 0 goes to column 2, record 1 to column
        ' 4 and record 2 to column 6.
        Dim y As Integer = 0
        For r As Integer = y To Me.tblHtsC20x03x.M_HtsC20x03.Rows.Count - 1
            Dim row As HtsC20x03Data.M_HtsC20x03Row = Me.tblHtsC20x03x.M_HtsC20x03(r)

            Me.shtYoteiNofushoShichoson((r + 1) * 2, 0).Value = row.TodofukenName

            ' Rows 1 and 2 hold the municipality name and code. When the Kbn flag is False, the
            ' master value is shown and the cell is not write-only. When it is True, the entered
            ' Nofu value is shown and the cell becomes write-only. Trailing spaces are removed
            ' before SetDBValue, whose last argument is the overflow message.
            Dim pos As Position
            pos = New Position((r + 1) * 2, 1)
            Me.shtYoteiNofushoShichoson.Controller.SetResultCell(pos, True)
            If Not row.NofuShichosonNameKbn Then
                Me.shtYoteiNofushoShichoson.SetDBValue(pos, row.ShichosonName.TrimEnd(), False, False, "オーバーフローが発生しました。")
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, False)

            Else
                Me.shtYoteiNofushoShichoson.SetDBValue(pos, row.NofuShichosonName.TrimEnd(), False, False, "オーバーフローが発生しました。")
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, True)
            End If

            ' Row 2 makes the same flag-driven choice as row 1, between ShikuchosonCode and
            ' NofuShikuchosonCode.
            pos = New Position((r + 1) * 2, 2)
            Me.shtYoteiNofushoShichoson.Controller.SetResultCell(pos, True)
            If Not row.NofuShikuchosonCodeKbn Then
                Me.shtYoteiNofushoShichoson.SetDBValue(pos, row.ShikuchosonCode.TrimEnd(), False, False, "オーバーフローが発生しました。")
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, False)
            Else
                Me.shtYoteiNofushoShichoson.SetDBValue(pos, row.NofuShikuchosonCode.TrimEnd(), False, False, "オーバーフローが発生しました。")
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, True)
            End If

            'Ｅ列
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 3).Value = row.NofuKozaNumber
            ' IME input is disabled on rows 3, 7, 8, 9, 11 and 14 of each record column.
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 3).ImeMode = System.Windows.Forms.ImeMode.Disable
            'Ｆ列
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 4).Value = row.NofuKanyusya
            'Ｇ列
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 5).Value = row.NofuShoriJiko
            'Ｈ列
            pos = New Position((r + 1) * 2, 6)
            ' Row 6 is marked as a result cell only if it is not one already. Unflagged records
            ' show HojinNumber, while flagged records show NofuKanriNumber and become write-only,
            ' which is the only case in which SetSheetToData saves that number.
            If Not Me.shtYoteiNofushoShichoson.Controller.IsResultCell(pos) Then
                Me.shtYoteiNofushoShichoson.Controller.SetResultCell(pos, True)
            End If
            If Not row.NofuKanriNumberKbn Then
                Me.shtYoteiNofushoShichoson(pos.Column, pos.Row).Value = row.HojinNumber
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, False)
            Else
                Me.shtYoteiNofushoShichoson(pos.Column, pos.Row).Value = row.NofuKanriNumber
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, True)
            End If

            'Ｉ列
            pos = New Position((r + 1) * 2, 7)
            If IsDBNull(row.NofuHojinzeiKbn) Then
                row.NofuHojinzeiKbn = False
            End If
            If Not Me.shtYoteiNofushoShichoson.Controller.IsResultCell(pos) Then
                Me.shtYoteiNofushoShichoson.Controller.SetResultCell(pos, True)
            End If

            ' Rows 7 and 8 write the same amount and IME setting in both branches, with the amount
            ' passed through CutDecimal using ±99999999999 bounds. The Kbn flag only decides the
            ' write-only state, which SetSheetToData reads back.
            If Not row.NofuHojinzeiKbn Then
                Me.shtYoteiNofushoShichoson(pos.Column, pos.Row).Value = DecimalUtil.CutDecimal(row.NofuHojinzei, 99999999999D, -99999999999D)
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, False)
                Me.shtYoteiNofushoShichoson((r + 1) * 2, 7).ImeMode = System.Windows.Forms.ImeMode.Disable
            Else
                Me.shtYoteiNofushoShichoson(pos.Column, pos.Row).Value = DecimalUtil.CutDecimal(row.NofuHojinzei, 99999999999D, -99999999999D)
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, True)
                Me.shtYoteiNofushoShichoson((r + 1) * 2, 7).ImeMode = System.Windows.Forms.ImeMode.Disable
            End If

            'Ｊ列
            pos = New Position((r + 1) * 2, 8)
            If IsDBNull(row.NofuKintowariKbn) Then
                row.NofuKintowariKbn = False
            End If
            If Not Me.shtYoteiNofushoShichoson.Controller.IsResultCell(pos) Then
                Me.shtYoteiNofushoShichoson.Controller.SetResultCell(pos, True)
            End If

            If Not row.NofuKintowariKbn Then
                Me.shtYoteiNofushoShichoson(pos.Column, pos.Row).Value = DecimalUtil.CutDecimal(row.NofuKintowari, 99999999999D, -99999999999D)
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, False)
                Me.shtYoteiNofushoShichoson((r + 1) * 2, 8).ImeMode = System.Windows.Forms.ImeMode.Disable
            Else
                Me.shtYoteiNofushoShichoson(pos.Column, pos.Row).Value = DecimalUtil.CutDecimal(row.NofuKintowari, 99999999999D, -99999999999D)
                Me.shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(pos, True)
                Me.shtYoteiNofushoShichoson((r + 1) * 2, 8).ImeMode = System.Windows.Forms.ImeMode.Disable
            End If

            'Ｋ列
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 9).Value = DecimalUtil.CutDecimal(row.NofuChienkin, 99999999999D, -99999999999D)
            ' Rows 9 and 11 use the same ±99999999999 CutDecimal bounds, but row 10 stores
            ' NofuKingaku without passing it through CutDecimal.
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 9).ImeMode = System.Windows.Forms.ImeMode.Disable

            'Ｌ列
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 10).Value = row.NofuKingaku
            'Ｍ列
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 11).Value = DecimalUtil.CutDecimal(row.NofuTotal, 99999999999D, -99999999999D)
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 11).ImeMode = System.Windows.Forms.ImeMode.Disable

            '電帳法用金融機関コード
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 12).Value = 0
            ' Row 12 of the even column gets 0 on a LemonChiffon background, while the bank name
            ' goes in row 12 of the paired odd column.
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 12).BackColor = Color.LemonChiffon
            'Ｎ列
            Me.shtYoteiNofushoShichoson((r + 1) * 2 + 1, 12).Value = row.NofuBankName
            'O列
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 13).Value = row.NofuShitenName
            'P列
            If IsDBNull(row.NofuTorimatomeZipCode) Then
                Me.shtYoteiNofushoShichoson((r + 1) * 2, 14).Value = ""
            Else
                ' A zip code longer than three characters loses the character at index 3, then
                ' leading and trailing underscores and hyphens are trimmed. For example,
                ' "123-4567" becomes "1234567", and an unfilled "___-____" becomes an empty
                ' string. Text of three or fewer characters is shown unchanged.
                If row.NofuTorimatomeZipCode.Length > 3 Then
                    Me.shtYoteiNofushoShichoson((r + 1) * 2, 14).Value = row.NofuTorimatomeZipCode.Remove(3, 1).Trim("_"c).Trim("-"c)
                Else
                    Me.shtYoteiNofushoShichoson((r + 1) * 2, 14).Value = row.NofuTorimatomeZipCode
                End If

            End If
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 14).ImeMode = System.Windows.Forms.ImeMode.Disable

            'Q列
            Dim di As New GrapeCity.Win.ElTabelle.Editors.TextEditor()
            ' The cell's existing editor is cast to TextEditor, limited to 42 characters and
            ' assigned back to the cell, and the cast throws if row 15 holds another editor type.
            ' The value shown is the result of StrCrLfEdit with 20, the counterpart of the
            ' strNoCrLfEdit call used when saving.
            di = CType(Me.shtYoteiNofushoShichoson((r + 1) * 2, 15).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
            di.MaxLength = 42
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 15).Editor = di
            Me.shtYoteiNofushoShichoson((r + 1) * 2, 15).Value = StrCrLfEdit(row.NofuTorimatome, 20)
        Next

        ' The municipality totals come from the first row of the basic-info table, so that table
        ' must have at least one row. Each of the five boxes shows 0 when its null check reports
        ' null. Otherwise it shows the amount passed through CutDecimal with ±9999999999999
        ' bounds, two digits wider than the per-record cells.
        Dim shichosonData As HtsChihoBasicInfoData.M_HtsChihoBasicInfoDataTable = HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo

        '配賦予定管理事務市町村　法人税割額 ①
        If shichosonData(0).IsNofuShichosonHojinzeiNull() = False Then
            Me.txtNofuShichoHojinzei.Value = DecimalUtil.CutDecimal(shichosonData(0).YoteiShichosonHojinzei, 9999999999999D, -9999999999999D)
        Else
            Me.txtNofuShichoHojinzei.Value = 0
        End If

        '配賦予定管理事務市町村　均等割額 ②
        If shichosonData(0).IsNofuShichosonKintowariNull() = False Then
            Me.txtNofuShichoKintowari.Value = DecimalUtil.CutDecimal(shichosonData(0).YoteiShichosonKintowari, 9999999999999D, -9999999999999D)
        Else
            Me.txtNofuShichoKintowari.Value = 0
        End If

        '配賦予定管理事務市町村　延滞金額 ③
        If shichosonData(0).IsNofuShichosonEntaikinNull() = False Then
            Me.txtNofuShichoEntaikin.Value = DecimalUtil.CutDecimal(shichosonData(0).YoteiShichosonEntaikin, 9999999999999D, -9999999999999D)
        Else
            Me.txtNofuShichoEntaikin.Value = 0
        End If

        '配賦予定管理事務市町村　雑入金額 ④
        If shichosonData(0).IsNofuShichosonKingakuNull() = False Then
            Me.txtNofuShichoKoumoku.Value = DecimalUtil.CutDecimal(shichosonData(0).YoteiShichosonKingaku, 9999999999999D, -9999999999999D)
        Else
            Me.txtNofuShichoKoumoku.Value = 0
        End If

        '配賦予定管理事務市町村　合計額 ⑤
        If shichosonData(0).IsNofuShichosonTotalNull() = False Then
            Me.txtNofuShichoGokei.Value = DecimalUtil.CutDecimal(shichosonData(0).YoteiShichosonTotal, 9999999999999D, -9999999999999D)
        Else
            Me.txtNofuShichoGokei.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Copies sheet edits back into each record, using the same cell positions as SetDataToSheet,
    ''' and returns at once when there are no records. Kbn flags are rebuilt from each cell's
    ''' write-only state, not from the cell values.
    ''' </summary>
    Private Sub SetSheetToData()

        If Me.tblHtsC20x03x.M_HtsC20x03.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim y As Integer = 0
        For r As Integer = y To Me.tblHtsC20x03x.M_HtsC20x03.Rows.Count - 1
            ' Every record receives the header text from column 0, row 10, though SetDataToSheet
            ' shows only the first record's value there.
            Dim row As HtsC20x03Data.M_HtsC20x03Row = Me.tblHtsC20x03x.M_HtsC20x03(r)

            '納付書出力種別
            Me.tblHtsC20x03x.M_HtsC20x03(r).NofuMei = Me.shtYoteiNofushoShichoson(0, 10).Text
            Dim pos As Position

            ' An empty prefecture cell stores null rather than an empty string.
            If Me.shtYoteiNofushoShichoson((r + 1) * 2, 0).Text.Equals("") Then
                row.SetTodofukenNameNull()
            Else
                row.TodofukenName = Me.shtYoteiNofushoShichoson((r + 1) * 2, 0).Text
            End If

            ' Rows 1 and 2 always save the cell's DB value into NNofuShichosonName and
            ' NNofuShikuchosonCode, whichever source was shown. The write-only state decides only
            ' the Kbn flag.
            pos = New Position((r + 1) * 2, 1)
            row.NNofuShichosonName = Me.shtYoteiNofushoShichoson.GetDBValue(pos)
            If Not Me.shtYoteiNofushoShichoson.Controller.IsCellWriteOnly(pos) Then
                row.NofuShichosonNameKbn = False
            Else
                row.NofuShichosonNameKbn = True
            End If
            pos = New Position((r + 1) * 2, 2)
            row.NNofuShikuchosonCode = Me.shtYoteiNofushoShichoson.GetDBValue(pos)
            If Not Me.shtYoteiNofushoShichoson.Controller.IsCellWriteOnly(pos) Then
                row.NofuShikuchosonCodeKbn = False
            Else
                row.NofuShikuchosonCodeKbn = True
            End If
            'Ｅ列
            row.NofuKozaNumber = Me.shtYoteiNofushoShichoson((r + 1) * 2, 3).Text
            'Ｆ列
            row.NofuKanyusya = Me.shtYoteiNofushoShichoson((r + 1) * 2, 4).Text
            'Ｇ列
            row.NofuShoriJiko = Me.shtYoteiNofushoShichoson((r + 1) * 2, 5).Text
            'Ｈ列
            pos = New Position((r + 1) * 2, 6)
            ' For rows 6, 7 and 8, the cell value is stored only when the cell is write-only.
            ' Otherwise only the flag is cleared, and NofuKanriNumber, NofuHojinzei or
            ' NofuKintowari keep their previous values.
            If Not Me.shtYoteiNofushoShichoson.Controller.IsCellWriteOnly(pos) Then
                row.NofuKanriNumberKbn = False
            Else
                row.NofuKanriNumberKbn = True
                row.NofuKanriNumber = NullReplace.NStr(Me.shtYoteiNofushoShichoson((r + 1) * 2, 6).Value)
            End If

            'Ｉ列
            pos = New Position((r + 1) * 2, 7)
            If Not Me.shtYoteiNofushoShichoson.Controller.IsCellWriteOnly(pos) Then
                row.NofuHojinzeiKbn = False
            Else
                row.NofuHojinzeiKbn = True
                ' A DBNull amount sets the field to null. Any other value is converted to Decimal,
                ' which throws if the cell holds text that cannot be converted.
                If IsDBNull(Me.shtYoteiNofushoShichoson((r + 1) * 2, 7).Value) Then
                    row.SetNofuHojinzeiNull()
                Else
                    row.NofuHojinzei = CType(Me.shtYoteiNofushoShichoson((r + 1) * 2, 7).Value, Decimal)
                End If
            End If
            'Ｊ列
            pos = New Position((r + 1) * 2, 8)
            If Not Me.shtYoteiNofushoShichoson.Controller.IsCellWriteOnly(pos) Then
                row.NofuKintowariKbn = False
            Else
                row.NofuKintowariKbn = True
                If IsDBNull(Me.shtYoteiNofushoShichoson((r + 1) * 2, 8).Value) Then
                    row.SetNofuKintowariNull()
                Else
                    row.NofuKintowari = CType(Me.shtYoteiNofushoShichoson((r + 1) * 2, 8).Value, Decimal)
                End If
            End If
            'Ｋ列
            If IsDBNull(Me.shtYoteiNofushoShichoson((r + 1) * 2, 9).Value) Then
                ' Rows 9, 10 and 11 are saved without any flag check, and a DBNull value becomes a
                ' null field.
                row.SetNofuChienkinNull()
            Else
                row.NofuChienkin = CType(Me.shtYoteiNofushoShichoson((r + 1) * 2, 9).Value, Decimal)
            End If

            'Ｌ列
            If IsDBNull(Me.shtYoteiNofushoShichoson((r + 1) * 2, 10).Value) Then
                row.SetNofuKingakuNull()
            Else
                row.NofuKingaku = CType(Me.shtYoteiNofushoShichoson((r + 1) * 2, 10).Value, Decimal)
            End If
            'Ｍ列
            If IsDBNull(Me.shtYoteiNofushoShichoson((r + 1) * 2, 11).Value) Then
                row.SetNofuTotalNull()
            Else
                row.NofuTotal = CType(Me.shtYoteiNofushoShichoson((r + 1) * 2, 11).Value, Decimal)
            End If
            'Ｎ列
            row.NofuBankName = Me.shtYoteiNofushoShichoson((r + 1) * 2 + 1, 12).Text
            'Ｏ列
            row.NofuShitenName = Me.shtYoteiNofushoShichoson((r + 1) * 2, 13).Text
            'Ｐ列
            row.NofuTorimatomeZipCode = Me.shtYoteiNofushoShichoson((r + 1) * 2, 14).Text
            'Ｑ列
            row.NofuTorimatome = strNoCrLfEdit(Me.shtYoteiNofushoShichoson((r + 1) * 2, 15).Text)

        Next


    End Sub

    '行追加
    Private Sub AddRecord(ByVal InsertCount As Integer)

        '再描画停止する
        Me.shtYoteiNofushoShichoson.Redraw = False
        '----------------------------------------
        '納付書明細列構造変更
        '----------------------------------------
        Me.shtYoteiNofushoShichoson.Controller.DeleteColumn(4, 1)
        ' Each pass adds one record column pair, cloned from template columns 2 and 3, and the
        ' source range covers every row of those two columns.
        For i As Integer = 1 To InsertCount
            '----------------------------------------
            'Ｆ列で値貼り付け
            '----------------------------------------
            Dim cellRange As Range = New Range(2, 0, 3, Me.shtYoteiNofushoShichoson.MaxRows - 1)
            ' The source range and the destination are both fixed from the current sheet size,
            ' before AddColumn grows the sheet.
            Dim destCellPosition As Position = New Position(Me.shtYoteiNofushoShichoson.MaxColumns, 0)

            '列要素追加
            Me.shtYoteiNofushoShichoson.Controller.AddColumn(1, 2)
            ' After the two AddColumn calls, values are copied into the new area. CopyColumn then
            ' copies the settings of columns 2 and 3 onto the last two columns, Columns.Count - 2
            ' and Columns.Count - 1.
            Me.shtYoteiNofushoShichoson.Controller.AddColumn(1, 3)

            '列コピー（項目追加前）
            Me.shtYoteiNofushoShichoson.Copy(cellRange, destCellPosition, DataTransferMode.Value)
            '項目複写
            Me.shtYoteiNofushoShichoson.Controller.CopyColumn(2, Me.shtYoteiNofushoShichoson.Columns.Count - 2)

            '項目複写
            Me.shtYoteiNofushoShichoson.Controller.CopyColumn(3, Me.shtYoteiNofushoShichoson.Columns.Count - 1)
        Next

        '----------------------------------------
        '列幅指定(偶数列・奇数列シート設定に戻す)
        '----------------------------------------
        Dim Col As Integer
        ' Widths are reset across the whole sheet: even columns from 2 get 28 and odd columns from
        ' 3 get 168. With MaxColumns = 7, columns 2, 4 and 6 become 28 wide, and columns 3, 5 and
        ' 7 become 168.
        For Col = 2 To Me.shtYoteiNofushoShichoson.MaxColumns - 1 Step 2
            Me.shtYoteiNofushoShichoson.Columns(Col).Width = 28
        Next
        For Col = 3 To Me.shtYoteiNofushoShichoson.MaxColumns Step 2
            Me.shtYoteiNofushoShichoson.Columns(Col).Width = 168
        Next

        '再描画
        Me.shtYoteiNofushoShichoson.Redraw = True

    End Sub

    'ガイド表示：金融機関名／支店名
    Private Sub ShowNofuBankNameGuide()
        ' The active cell is captured before the guide is built and is set as the guide's target
        ' worksheet position before the observer shows the guide.
        Dim currentPos As Position = Me.shtYoteiNofushoShichoson.ActivePosition

        Dim ret As New GuideResultData()

        ' The guide list is rebuilt from tblHtsCmmKomonsakiBank on every call.
        ret.GuideView = Me.CreateKomosakiBankGuideDataSet(Me.tblHtsCmmKomonsakiBank)

        ' ガイドリザルトクラスの設定
        NofuBankNameGuide.TargetWorkSheet = shtYoteiNofushoShichoson
        NofuBankNameGuide.TargetWorkSheetPosition = currentPos

        '通知クラスに結果を設定
        guiNofuBankNameObserver.ShowGuide(ret)
    End Sub

    ''' <summary>
    ''' 他所ガイドのタイトルを取得します。
    ''' </summary>
    Public Function GetKomosakiBankGuideTitle() As String
        ' Fixed title text for the bank-name guide.
        Return "金融機関名／支店名ガイド"
    End Function

    ''' <summary>
    '''   他所ガイドの検索結果の DataSet を生成します。
    ''' </summary>
    ''' <param name="KomosakiBankData">他所ガイド対象のDataTable</param>
    Public Function CreateKomosakiBankGuideDataSet(ByVal KomosakiBankData As Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiBankData) As DataSet
        ' Builds a DataSet with one table of four columns: NarrowCode, NarrowName, Code and Name.
        ' NarrowCode and NarrowName are always empty, and with no banks the table has no rows.
        Dim ds As New DataSet
        Dim dt As New DataTable("KomosakiBank")

        'KomosakiBankの並べ替え
        Dim KomosakiBankDatarows() As DataRow = KomosakiBankData.M_CmmKomonsakiBank.Select("", "BankID ASC")

        ' Banks are ordered by BankID ascending, and Code is each bank's 1-based position in that
        ' order, not its BankID. With BankIDs 7 and 3, Code 1 gets the name of bank 3 and Code 2
        ' the name of bank 7.
        dt.Columns.Add(New DataColumn("NarrowCode", GetType(String)))
        dt.Columns.Add(New DataColumn("NarrowName", GetType(String)))
        dt.Columns.Add(New DataColumn("Code", GetType(Integer)))
        dt.Columns.Add(New DataColumn("Name", GetType(String)))
        For i As Integer = 0 To KomosakiBankDatarows.Length - 1
            ' Each new row is appended before its fields are set, so dt.Rows(i) refers to the row
            ' just added.
            dt.Rows.Add(dt.NewRow())
            dt.Rows(i)("NarrowCode") = ""
            dt.Rows(i)("NarrowName") = ""
            dt.Rows(i)("Code") = i + 1
            dt.Rows(i)("Name") = KomosakiBankDatarows(i)("BankName")
        Next

        ds.Tables.Add(dt)
        Return ds
    End Function

End Class
