' Moves municipal payment-slip data between the C20 detail table and the shtNofushoShichoson
' sheet, where each record fills one column pair, and also adds record columns and shows a
' bank-name guide. SetDataToSheet writes each row into its column and sets the write-only state of
' some cells from the row's Kbn flags. SetSheetToData later reads that write-only state back into
' the same flags, so the cell state is what carries each flag between the two calls.
' SetDataToSheet writes to column (i+1)*2 for every row, so the sheet must already hold that many
' column pairs; AddRecord grows it by copying columns 2 and 3. ShowNofuBankNameGuide opens a guide
' on the active cell, fed by the DataSet that CreateKomosakiBankGuideDataSet builds from
' tblHtsCmmKomonsakiBank.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsNofushoShichosonInput
    Inherits frmHtsTreePageBase2

#Region "フィールド"

    '金融機関名ガイドオブザーバー

#End Region


#Region "納付書作成情報　紙面展開・回収"
    ''' <summary>
    ''' 紙面へ値表示
    ''' </summary>
    ''' <remarks>紙面に値を表示する</remarks>   
    Private Sub SetDataToSheet()


        ' Cell (0,10) holds one slip name shared by all records; it comes from the first row only
        ' and is cleared when there are no rows or the value is null.
        If tblHtsC20Meisai.M_HtsC20Meisai.Rows.Count = 0 Then
            shtNofushoShichoson(0, 10).Text = ""
        Else
            If tblHtsC20Meisai.M_HtsC20Meisai(0).IsNofuMeiNull Then
                shtNofushoShichoson(0, 10).Text = ""
            Else
                shtNofushoShichoson(0, 10).Text = tblHtsC20Meisai.M_HtsC20Meisai(0).NofuMei
            End If
        End If

        Dim i As Integer

        ' Reused for each cell whose write-only state depends on a Kbn flag.
        Dim UpdateNumCellPos As Position
        ' Record i fills column (i+1)*2, so i=0 goes to column 2 and i=2 to column 6; the row
        ' index inside that column picks the field, and column (i+1)*2+1 holds only the bank name
        ' in row 12.
        For i = 0 To tblHtsC20Meisai.M_HtsC20Meisai.Rows.Count - 1
            With tblHtsC20Meisai.M_HtsC20Meisai.Item(i)
                shtNofushoShichoson(((i + 1) * 2), 0).Value = .TodofukenName

                UpdateNumCellPos = New Position(((i + 1) * 2), 1)
                ' Set before the branch so the cell is a result cell whichever value is chosen.
                shtNofushoShichoson.Controller.SetResultCell(UpdateNumCellPos, True)
                ' Kbn False shows the base ShichosonName and leaves the cell not write-only; True
                ' shows the NofuShichosonName override and marks it write-only, and SetSheetToData
                ' reads that state back into the flag.
                If .NofuShichosonNameKbn = False Then
                    shtNofushoShichoson.SetDBValue(UpdateNumCellPos, .ShichosonName.TrimEnd, False, False, "オーバーフローが発生しました。") 'TrimEnd半角スペース滅殺
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, False)
                Else
                    shtNofushoShichoson.SetDBValue(UpdateNumCellPos, .NofuShichosonName.TrimEnd, False, False, "オーバーフローが発生しました。") 'TrimEnd半角スペース滅殺
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, True)
                End If

                UpdateNumCellPos = New Position(((i + 1) * 2), 2)
                shtNofushoShichoson.Controller.SetResultCell(UpdateNumCellPos, True)
                ' Same pattern for the code: ShikuchosonCode when the flag is False,
                ' NofuShikuchosonCode with write-only set when True.
                If .NofuShikuchosonCodeKbn = False Then
                    shtNofushoShichoson.SetDBValue(UpdateNumCellPos, .ShikuchosonCode.TrimEnd, False, False, "オーバーフローが発生しました。") 'TrimEnd半角スペース滅殺
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, False)
                Else
                    shtNofushoShichoson.SetDBValue(UpdateNumCellPos, .NofuShikuchosonCode.TrimEnd, False, False, "オーバーフローが発生しました。") 'TrimEnd半角スペース滅殺
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, True)
                End If


                ' Rows 3 to 5 are copied as they are; IME is turned off for rows 3 and 5.
                shtNofushoShichoson(((i + 1) * 2), 3).Value = .NofuKozaNumber
                shtNofushoShichoson(((i + 1) * 2), 3).ImeMode = ImeMode.Disable
                shtNofushoShichoson(((i + 1) * 2), 4).Value = .NofuKanyusya
                shtNofushoShichoson(((i + 1) * 2), 5).Value = .NofuSyoriJiko
                shtNofushoShichoson(((i + 1) * 2), 5).ImeMode = ImeMode.Disable

                UpdateNumCellPos = New Position(((i + 1) * 2), 6)
                ' Here the result-cell mark is applied only when missing, unlike rows 1 and 2
                ' where it is set every time.
                If shtNofushoShichoson.Controller.IsResultCell(UpdateNumCellPos) = False Then
                    shtNofushoShichoson.Controller.SetResultCell(UpdateNumCellPos, True)
                End If

                ' With the flag False the cell shows HojinNumber and is not write-only;
                ' SetSheetToData then leaves NofuKanriNumber unchanged and only writes the cell
                ' back to it when the flag is True.
                If .NofuKanriNumberKbn = False Then
                    shtNofushoShichoson(UpdateNumCellPos.Column, UpdateNumCellPos.Row).Value = .HojinNumber
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, False)
                Else
                    shtNofushoShichoson(UpdateNumCellPos.Column, UpdateNumCellPos.Row).Value = .NofuKanriNumber
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, True)
                End If


                UpdateNumCellPos = New Position(((i + 1) * 2), 7)
                ' When IsDBNull reports the flag as null, the row's flag is set to False before it
                ' is tested, so the row itself is changed during display.
                If IsDBNull(.NofuHojinzeiKbn) = True Then
                    .NofuHojinzeiKbn = False
                End If
                If shtNofushoShichoson.Controller.IsResultCell(UpdateNumCellPos) = False Then
                    shtNofushoShichoson.Controller.SetResultCell(UpdateNumCellPos, True)
                End If
                ' Both branches show the same amount, passing bounds of plus and minus
                ' 99,999,999,999 to CutDecimal; only the write-only state differs, and that state
                ' is the flag SetSheetToData recovers.
                If .NofuHojinzeiKbn = False Then
                    shtNofushoShichoson(UpdateNumCellPos.Column, UpdateNumCellPos.Row).Value = DecimalUtil.CutDecimal(.NofuHojinzei, 99999999999D, -99999999999D)

                    ' XR00-0001-632 No.39対応 START
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, False)
                    ' XR00-0001-632 No.39対応 END

                    shtNofushoShichoson((i + 1) * 2, 7).ImeMode = ImeMode.Disable
                Else
                    shtNofushoShichoson(UpdateNumCellPos.Column, UpdateNumCellPos.Row).Value = DecimalUtil.CutDecimal(.NofuHojinzei, 99999999999D, -99999999999D)

                    ' XR00-0001-632 No.39対応 START
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, True)
                    ' XR00-0001-632 No.39対応 END

                    shtNofushoShichoson((i + 1) * 2, 7).ImeMode = ImeMode.Disable
                End If

                UpdateNumCellPos = New Position(((i + 1) * 2), 8)
                ' Same handling as row 7, here for NofuKintowari in row 8.
                If IsDBNull(.NofuKintowariKbn) = True Then
                    .NofuKintowariKbn = False
                End If
                If shtNofushoShichoson.Controller.IsResultCell(UpdateNumCellPos) = False Then
                    shtNofushoShichoson.Controller.SetResultCell(UpdateNumCellPos, True)
                End If
                If .NofuKintowariKbn = False Then
                    shtNofushoShichoson(UpdateNumCellPos.Column, UpdateNumCellPos.Row).Value = DecimalUtil.CutDecimal(.NofuKintowari, 99999999999D, -99999999999D)

                    ' XR00-0001-632 No.39対応 START
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, False)
                    ' XR00-0001-632 No.39対応 END

                    shtNofushoShichoson((i + 1) * 2, 8).ImeMode = ImeMode.Disable
                Else
                    shtNofushoShichoson(UpdateNumCellPos.Column, UpdateNumCellPos.Row).Value = DecimalUtil.CutDecimal(.NofuKintowari, 99999999999D, -99999999999D)

                    ' XR00-0001-632 No.39対応 START
                    shtNofushoShichoson.Controller.SetCellWriteOnly(UpdateNumCellPos, True)
                    ' XR00-0001-632 No.39対応 END

                    shtNofushoShichoson((i + 1) * 2, 8).ImeMode = ImeMode.Disable
                End If

                ' Rows 9 and 11 use the same eleven-digit bounds; row 10, NofuKingaku, is copied
                ' without CutDecimal.
                shtNofushoShichoson((i + 1) * 2, 9).Value = DecimalUtil.CutDecimal(.NofuChienkin, 99999999999D, -99999999999D)
                shtNofushoShichoson((i + 1) * 2, 9).ImeMode = ImeMode.Disable
                shtNofushoShichoson((i + 1) * 2, 10).Value = .NofuKingaku
                shtNofushoShichoson((i + 1) * 2, 11).Value = DecimalUtil.CutDecimal(.NofuTotal, 99999999999D, -99999999999D)
                shtNofushoShichoson((i + 1) * 2, 11).ImeMode = ImeMode.Disable

                '備考追加
                shtNofushoShichoson((i + 1) * 2, 12).Value = 0
                ' Row 12 of the even column gets 0 and a LemonChiffon background, while row 12 of
                ' the odd column beside it receives the bank name.
                shtNofushoShichoson((i + 1) * 2, 12).BackColor = Color.LemonChiffon

                '銀行追加
                shtNofushoShichoson((i + 1) * 2 + 1, 12).Value = .NofuBankName

                shtNofushoShichoson((i + 1) * 2, 13).Value = .NofuShitenName
                '郵便番号　000-0000
                If IsDBNull(.NofuTorimatomeZipCode) = True Then
                    ' Null becomes an empty string; values longer than three characters drop the
                    ' character at index 3 and then outer underscores and hyphens, so "123-4567"
                    ' becomes "1234567"; shorter values pass through unchanged.
                    shtNofushoShichoson((i + 1) * 2, 14).Value = ""
                ElseIf .NofuTorimatomeZipCode.Length > 3 Then
                    shtNofushoShichoson((i + 1) * 2, 14).Value = .NofuTorimatomeZipCode.Remove(3, 1).Trim("_"c).Trim("-"c)
                Else
                    shtNofushoShichoson((i + 1) * 2, 14).Value = .NofuTorimatomeZipCode
                End If
                shtNofushoShichoson((i + 1) * 2, 14).ImeMode = ImeMode.Disable
                ' The row 15 editor is fetched, given a 42-character limit and assigned back so
                ' the limit applies to that cell.
                Dim te As New TextEditor
                te = shtNofushoShichoson(((i + 1) * 2), 15).Editor
                te.MaxLength = 42
                shtNofushoShichoson(((i + 1) * 2), 15).Editor = te
                ' The text goes through StrCrLfEdit with a width of 20; SetSheetToData reads it
                ' back through strNoCrLfEdit.
                shtNofushoShichoson(((i + 1) * 2), 15).Value = StrCrLfEdit(.NofuTorimatome, 20)
            End With

        Next i

        ' Header totals come from the first row of M_HtsChihoBasicInfo, so that table needs at
        ' least one row; a null total shows as 0 and others use wider bounds of plus and minus
        ' 9,999,999,999,999.
        With HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo
            If .Item(0).IsNofuShichosonHojinzeiNull = False Then
                txtNofuShichoHojinzei.Value = DecimalUtil.CutDecimal(.Item(0).NofuShichosonHojinzei, 9999999999999D, -9999999999999D)
            Else
                txtNofuShichoHojinzei.Value = 0D
            End If
            If .Item(0).IsNofuShichosonKintowariNull = False Then
                txtNofuShichoKintowari.Value = DecimalUtil.CutDecimal(.Item(0).NofuShichosonKintowari, 9999999999999D, -9999999999999D)
            Else
                txtNofuShichoKintowari.Value = 0D
            End If
            If .Item(0).IsNofuShichosonEntaikinNull = False Then
                txtNofuShichoEntaikin.Value = DecimalUtil.CutDecimal(.Item(0).NofuShichosonEntaikin, 9999999999999D, -9999999999999D)
            Else
                txtNofuShichoEntaikin.Value = 0D
            End If
            If .Item(0).IsNofuShichosonKingakuNull = False Then
                txtNofuShichoKoumoku.Value = DecimalUtil.CutDecimal(.Item(0).NofuShichosonKingaku, 9999999999999D, -9999999999999D)
            Else
                txtNofuShichoKoumoku.Value = 0D
            End If
            If .Item(0).IsNofuShichosonTotalNull = False Then
                txtNofuShichoGokei.Value = DecimalUtil.CutDecimal(.Item(0).NofuShichosonTotal, 9999999999999D, -9999999999999D)
            Else
                txtNofuShichoGokei.Value = 0D
            End If
        End With

    End Sub

    ''' <summary>
    ''' データ回収
    ''' </summary>
    ''' <remarks>紙面の値をテーブルに戻す</remarks>
    Private Sub SetSheetToData()

        Dim i As Integer

        ' With no rows nothing is collected, and cell (0,10) is not read back either.
        If tblHtsC20Meisai.M_HtsC20Meisai.Rows.Count = 0 Then
            Return
        End If

        For i = 0 To tblHtsC20Meisai.M_HtsC20Meisai.Rows.Count - 1
            With tblHtsC20Meisai.M_HtsC20Meisai.Item(i)
                ' The one slip name in cell (0,10) is copied into every row, matching
                ' SetDataToSheet, which shows only row 0's value.
                tblHtsC20Meisai.M_HtsC20Meisai.Item(i).NofuMei = shtNofushoShichoson(0, 10).Text

                ' An empty cell is saved as null rather than as an empty string.
                If shtNofushoShichoson(((i + 1) * 2), 0).Text.Equals(String.Empty) = True Then
                    .SetTodofukenNameNull()
                Else
                    .TodofukenName = shtNofushoShichoson(((i + 1) * 2), 0).Text
                End If

                Dim UpdateNumCellPos As Position
                UpdateNumCellPos = New Position(((i + 1) * 2), 1)
                ' XR00-0001-632 No.39対応 START
                .NNofuShichosonName = shtNofushoShichoson.GetDBValue(UpdateNumCellPos)
                If shtNofushoShichoson.Controller.IsCellWriteOnly(UpdateNumCellPos) = False Then
                    ' XR00-0001-632 No.39対応 END

                    .NofuShichosonNameKbn = False
                Else
                    ' XR00-0001-632 No.39対応 START
                    .NofuShichosonNameKbn = True
                    ' XR00-0001-632 No.39対応 END

                End If
                UpdateNumCellPos = New Position(((i + 1) * 2), 2)

                ' XR00-0001-632 No.39対応 START
                .NNofuShikuchosonCode = shtNofushoShichoson.GetDBValue(UpdateNumCellPos)
                If shtNofushoShichoson.Controller.IsCellWriteOnly(UpdateNumCellPos) = False Then
                    ' XR00-0001-632 No.39対応 END

                    .NofuShikuchosonCodeKbn = False
                Else
                    .NofuShikuchosonCodeKbn = True
                End If

                .NofuKozaNumber = shtNofushoShichoson(((i + 1) * 2), 3).Text
                .NofuKanyusya = shtNofushoShichoson(((i + 1) * 2), 4).Text
                .NofuSyoriJiko = shtNofushoShichoson(((i + 1) * 2), 5).Text
                UpdateNumCellPos = New Position(((i + 1) * 2), 6)
                ' NofuKanriNumber is taken from the cell only when it is write-only, with
                ' NullReplace.NStr turning its Value into a string.
                If shtNofushoShichoson.Controller.IsCellWriteOnly(UpdateNumCellPos) = False Then
                    .NofuKanriNumberKbn = False
                Else
                    .NofuKanriNumberKbn = True
                    .NofuKanriNumber = NullReplace.NStr(shtNofushoShichoson(((i + 1) * 2), 6).Value)
                End If

                UpdateNumCellPos = New Position(((i + 1) * 2), 7)
                ' Both branches store the value the same way, DBNull making the column null; only
                ' NofuHojinzeiKbn differs, following the write-only state.
                If shtNofushoShichoson.Controller.IsCellWriteOnly(UpdateNumCellPos) = False Then
                    .NofuHojinzeiKbn = False
                    If IsDBNull(shtNofushoShichoson(((i + 1) * 2), 7).Value) = True Then
                        .SetNofuHojinzeiNull()
                    Else
                        .NofuHojinzei = shtNofushoShichoson(((i + 1) * 2), 7).Value
                    End If


                Else
                    .NofuHojinzeiKbn = True
                    If IsDBNull(shtNofushoShichoson(((i + 1) * 2), 7).Value) = True Then
                        .SetNofuHojinzeiNull()
                    Else
                        .NofuHojinzei = shtNofushoShichoson(((i + 1) * 2), 7).Value

                    End If
                End If

                UpdateNumCellPos = New Position(((i + 1) * 2), 8)
                ' Same rule for NofuKintowari and its flag.
                If shtNofushoShichoson.Controller.IsCellWriteOnly(UpdateNumCellPos) = False Then

                    .NofuKintowariKbn = False
                    If IsDBNull(shtNofushoShichoson(((i + 1) * 2), 8).Value) = True Then
                        .SetNofuKintowariNull()
                    Else
                        .NofuKintowari = shtNofushoShichoson(((i + 1) * 2), 8).Value
                    End If

                Else

                    .NofuKintowariKbn = True
                    If IsDBNull(shtNofushoShichoson(((i + 1) * 2), 8).Value) = True Then
                        .SetNofuKintowariNull()
                    Else
                        .NofuKintowari = shtNofushoShichoson(((i + 1) * 2), 8).Value

                    End If
                End If

                ' Rows 9 to 11 have no flag: DBNull sets the column null and any other value is
                ' assigned directly.
                If IsDBNull(shtNofushoShichoson(((i + 1) * 2), 9).Value) = True Then
                    .SetNofuChienkinNull()
                Else
                    .NofuChienkin = shtNofushoShichoson(((i + 1) * 2), 9).Value
                End If
                If IsDBNull(shtNofushoShichoson(((i + 1) * 2), 10).Value) = True Then
                    .SetNofuKingakuNull()
                Else
                    .NofuKingaku = shtNofushoShichoson(((i + 1) * 2), 10).Value
                End If

                If IsDBNull(shtNofushoShichoson(((i + 1) * 2), 11).Value) = True Then
                    .SetNofuTotalNull()
                Else
                    .NofuTotal = shtNofushoShichoson(((i + 1) * 2), 11).Value
                End If

                '銀行追加
                .NofuBankName = shtNofushoShichoson(((i + 1) * 2) + 1, 12).Text
                ' Branch name and zip code are stored as the cell text, so a zip shown as 1234567
                ' is saved as 1234567, without the character removed on display.
                .NofuShitenName = shtNofushoShichoson(((i + 1) * 2), 13).Text
                .NofuTorimatomeZipCode = shtNofushoShichoson(((i + 1) * 2), 14).Text

                .NofuTorimatome = strNoCrLfEdit(shtNofushoShichoson(((i + 1) * 2), 15).Text)



            End With
        Next i

    End Sub

    ''' <summary>
    ''' 行追加処理
    ''' </summary>
    ''' <param name="insertCount">挿入行数</param>
    ''' <remarks>行追加処理</remarks>
    Private Sub AddRecord(ByVal insertCount As Integer)

        Dim i As Integer
        '数字のみ書式設定(通信欄複写)
        Dim NumberRange As Range
        '数字のみ書式設定(通信欄下地設定)
        Dim Pos As Position

        ' Redraw stays off while columns are deleted, added and copied, and is turned back on at
        ' the end.
        shtNofushoShichoson.Redraw = False

        '複写用枚数確保用処理
        shtNofushoShichoson.Controller.DeleteColumn(4, 1)

        ' Each pass appends one record's column pair by adding columns and then copying columns 2
        ' and 3, the first record's pair, into the last two columns.
        For i = 1 To insertCount

            ' The range spans columns 2 to 3 over all rows and is pasted at column MaxColumns, row
            ' 0, with DataTransferMode.All.
            NumberRange = New Range(2, 0, 3, shtNofushoShichoson.MaxRows - 1)
            Pos = New Position(shtNofushoShichoson.MaxColumns, 0)
            'シートの最大列数の1列目のデータを複製するが、
            '数字、印字制御シートの定義上以下のように複製元
            ' を選択する必要を感じる
            shtNofushoShichoson.Controller.AddColumn(1, 2)
            shtNofushoShichoson.Controller.AddColumn(1, 3)
            shtNofushoShichoson.Copy(NumberRange, Pos, DataTransferMode.All)
            shtNofushoShichoson.Controller.CopyColumn(2, shtNofushoShichoson.Columns.Count - 2)
            shtNofushoShichoson.Controller.CopyColumn(3, shtNofushoShichoson.Columns.Count - 1)

        Next i
        ' Widths are reset over the whole sheet; with MaxColumns 6, columns 2 and 4 become 28 and
        ' columns 3 and 5 become 168.
        For i = 2 To shtNofushoShichoson.MaxColumns - 1 Step 2
            shtNofushoShichoson.Columns(i).Width = 28
        Next
        For i = 3 To shtNofushoShichoson.MaxColumns Step 2
            shtNofushoShichoson.Columns(i).Width = 168
        Next
        '再描画開始
        shtNofushoShichoson.Redraw = True

    End Sub

    ''' <summary>
    '''金融機関名ガイド表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowNofuBankNameGuide()
        '金融機関名ガイド表示
        Dim CurrentCellPosition As Position = shtNofushoShichoson.ActivePosition
        ' The guide is pointed at this sheet and the position captured above, so its result goes
        ' to the cell that was active when it opened; its list comes from tblHtsCmmKomonsakiBank.
        Dim data As GuideResultData = New GuideResultData
        data.GuideView = CreateKomosakiBankGuideDataSet(tblHtsCmmKomonsakiBank)
        NofuBankNameGuide.TargetWorkSheet = shtNofushoShichoson
        NofuBankNameGuide.TargetWorkSheetPosition = CurrentCellPosition
        guiNofuBankNameObserver.ShowGuide(data)
    End Sub


    ''' <summary>
    ''' Fixed title text for the bank and branch name guide.
    ''' </summary>
    Public Function GetKomosakiBankGuideTitle() As String
        Return "金融機関名／支店名ガイド"
    End Function

    ''' <summary>
    ''' Builds a one-table DataSet in the guide's layout: NarrowCode and NarrowName stay empty, Code
    ''' is a 1-based sequence in BankID order rather than the BankID itself, and Name is BankName.
    ''' </summary>
    Public Function CreateKomosakiBankGuideDataSet(ByVal KomosakiBankData As CmmKomonsakiBankData) As DataSet
        Dim ds As New DataSet()

        Dim dtKomosakiBankOrg As DataTable
        Dim drowsKomosakiBank() As DataRow
        Dim dtKomosakiBank As DataTable
        Dim i As Integer

        dtKomosakiBank = New DataTable("KomosakiBank")
        dtKomosakiBankOrg = KomosakiBankData.M_CmmKomonsakiBank
        ' The empty filter selects every row, sorted by BankID; banks with IDs 7, 3 and 12 come
        ' out as 3, 7, 12 and get Codes 1, 2 and 3.
        drowsKomosakiBank = dtKomosakiBankOrg.Select("", "BankID ASC")

        dtKomosakiBank.Columns.Add(New DataColumn("NarrowCode", GetType(String)))
        dtKomosakiBank.Columns.Add(New DataColumn("NarrowName", GetType(String)))
        dtKomosakiBank.Columns.Add(New DataColumn("Code", GetType(Integer)))
        dtKomosakiBank.Columns.Add(New DataColumn("Name", GetType(String)))
        ' Row i is added and then filled by index, which lines up because the table starts empty;
        ' with no banks the table has its columns but no rows.
        For i = 0 To drowsKomosakiBank.Length - 1
            dtKomosakiBank.Rows.Add(dtKomosakiBank.NewRow)
            dtKomosakiBank.Rows(i).Item("NarrowCode") = ""
            dtKomosakiBank.Rows(i).Item("NarrowName") = ""
            dtKomosakiBank.Rows(i).Item("Code") = i + 1
            dtKomosakiBank.Rows(i).Item("Name") = drowsKomosakiBank(i).Item("BankName")
        Next

        ds.Tables.Add(dtKomosakiBank)

        'データセットを返す
        Return ds
    End Function


#End Region

End Class
