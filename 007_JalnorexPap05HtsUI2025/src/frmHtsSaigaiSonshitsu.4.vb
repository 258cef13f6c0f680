' Moves disaster-loss figures between the shared ShinkokushoInputData object and this form's
' controls. A detail sheet mirrors the M_HtsSaigaiSonshitsuMeisai table row for row, and a set of
' text boxes mirrors row 0 of M_HtsSaigaiSonshitsu. The SetData methods push table values onto the
' screen, and GetData pulls them back and rebuilds the detail table. The calculation methods send
' ShinkokushoInputData through a service gateway, merge the result back and, for CalcBeppyo,
' redraw the screen. The remaining methods switch the parent form's function keys on or off and
' open a kind-selection guide aimed at the active sheet cell.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Reports
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Position = GrapeCity.Win.ElTabelle.Position

Imports Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
Imports Jalnorex.Pap05.Hts.Data2025.HtsSaigaiSonshitsuMeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsSaigaiSonshitsuData
Partial Public Class frmHtsSaigaiSonshitsu
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Fills sheet row i from detail table row i, then blanks every later sheet row up to MaxRows,
    ''' so rows left over from an earlier, longer table do not linger. For example, 3 table rows and
    ''' MaxRows 10 fill rows 0–2 and clear rows 3–9. The ShisanShuruiGaido column is never written
    ''' here.
    ''' </summary>
    Private Sub SetDataSaigaiSonshitsuMeisai()
        Dim tbl As HtsSaigaiSonshitsuMeisaiData
        Dim rowCount As Integer
        tbl = ShinkokushoInputData.HtsSaigaiSonshitsuMeisaiData
        With tbl
            rowCount = .M_HtsSaigaiSonshitsuMeisai.Count
            ' Redraw is off while up to MaxRows × 8 cells are set, so the sheet repaints once when
            ' it is turned back on.
            shtSaigaiSonshitsuMeisai.Redraw = False
            'DataTableをシートに反映
            Dim row As M_HtsSaigaiSonshitsuMeisaiRow
            Dim i As Integer
            For i = 0 To rowCount - 1
                row = .M_HtsSaigaiSonshitsuMeisai(i)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanShuruiKbn, i), row.NShisanShuruiKbn)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanShurui, i), row.NShisanShurui)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.SaigaiMaeChoboGaku, i), row.NSaigaiMaeChoboGaku)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanMesshitsuGaku, i), row.NShisanMesshitsuGaku)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HigaiKaifukuHiyouGaku, i), row.NHigaiKaifukuHiyouGaku)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HigaiBoshiGaku, i), row.NHigaiBoshiGaku)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.SonshitsuGakuTotal, i), row.NSonshitsuGakuTotal)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HokenKinOrSongaiBaishoKinGaku, i), row.NHokenKinOrSongaiBaishoKinGaku)
            Next

            ' シートのその他の行をクリア
            For i = rowCount To shtSaigaiSonshitsuMeisai.MaxRows - 1
                ' Clearing writes DBNull.Value to the same eight columns as the fill loop, so an
                ' emptied row reads back through GetNValue the same way as a never-filled one.
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanShuruiKbn, i), DBNull.Value)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanShurui, i), DBNull.Value)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.SaigaiMaeChoboGaku, i), DBNull.Value)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanMesshitsuGaku, i), DBNull.Value)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HigaiKaifukuHiyouGaku, i), DBNull.Value)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HigaiBoshiGaku, i), DBNull.Value)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.SonshitsuGakuTotal, i), DBNull.Value)
                SetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HokenKinOrSongaiBaishoKinGaku, i), DBNull.Value)
            Next
            shtSaigaiSonshitsuMeisai.Redraw = True
            ' Ends any edit still open in the active cell, so the value just loaded is what the
            ' cell shows.
            shtSaigaiSonshitsuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ExitEdit)
        End With
    End Sub

    ''' <summary>
    ''' Copies the summary totals from the first row of M_HtsSaigaiSonshitsu into the text boxes;
    ''' the table must already hold at least one row, or the index 0 lookup fails.
    ''' </summary>
    Private Sub SetDataSaigaiSonshitsu()
        Dim tbl As HtsSaigaiSonshitsuData
        Dim row As HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow

        tbl = ShinkokushoInputData.HtsSaigaiSonshitsuData
        row = tbl.M_HtsSaigaiSonshitsu(0)

        With Me
            .txtHigaiKaifukuGakuTokubetsuKanjoJodan.DBValue = row.NHigaiKaifukuGakuTokubetsuKanjoJodan
            .txtHigaiKaifukuGakuTokubetsuKanjoGedan.DBValue = row.NHigaiKaifukuGakuTokubetsuKanjoGedan
            .txtTokubetsuKanjoTotalJodan.DBValue = row.NTokubetsuKanjoTotalJodan
            .txtTokubetsuKanjoTotalGedan.DBValue = row.NTokubetsuKanjoTotalGedan
            .txtShisanMesshitsuGakuTotal.DBValue = row.NShisanMesshitsuGakuTotal
            .txtHigaiKaifukuHiyouGakuTotal.DBValue = row.NHigaiKaifukuHiyouGakuTotal
            .txtHigaiBoshiGakuTotal.DBValue = row.NHigaiBoshiGakuTotal
            .txtSonshitsuGakuTotal.DBValue = row.NSonshitsuGakuTotal
            .txtHokenKinOrSongaiBaishoKinTotal.DBValue = row.NHokenKinOrSongaiBaishoKinTotal
        End With

    End Sub

    ''' <summary>
    ''' Works in two parts. First it writes the text boxes back into summary row 0, then it rebuilds
    ''' the whole detail table from the sheet. isPageSelect decides whether blank sheet rows are
    ''' kept: True drops them, and False keeps all MaxRows rows.
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        Dim meisaiRow As HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow

        Dim row = ShinkokushoInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu(0)

        With Me
            row.NHigaiKaifukuGakuTokubetsuKanjoJodan = .txtHigaiKaifukuGakuTokubetsuKanjoJodan.DBValue
            row.NHigaiKaifukuGakuTokubetsuKanjoGedan = .txtHigaiKaifukuGakuTokubetsuKanjoGedan.DBValue
            row.NTokubetsuKanjoTotalJodan = .txtTokubetsuKanjoTotalJodan.DBValue
            row.NTokubetsuKanjoTotalGedan = .txtTokubetsuKanjoTotalGedan.DBValue
            row.NShisanMesshitsuGakuTotal = .txtShisanMesshitsuGakuTotal.DBValue
            row.NHigaiKaifukuHiyouGakuTotal = .txtHigaiKaifukuHiyouGakuTotal.DBValue
            row.NHigaiBoshiGakuTotal = .txtHigaiBoshiGakuTotal.DBValue
            row.NSonshitsuGakuTotal = .txtSonshitsuGakuTotal.DBValue
            row.NHokenKinOrSongaiBaishoKinTotal = .txtHokenKinOrSongaiBaishoKinTotal.DBValue
        End With

        ' Commits the cell being edited before GetNValue reads the sheet; without it, the last
        ' typed value could be missed.
        shtSaigaiSonshitsuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ExitEdit)
        ' The detail table is emptied first, so after this method its contents come only from the
        ' sheet and no earlier rows survive.
        ShinkokushoInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Clear()

        Dim myIndex As Integer = 0
        Dim i As Integer

        For i = 0 To shtSaigaiSonshitsuMeisai.MaxRows - 1
            ' With isPageSelect False, IsBlankRow is not evaluated and every row is kept. Example:
            ' MaxRows 5 with rows 1 and 3 filled gives two table rows when True and five rows when
            ' False.
            If isPageSelect = False OrElse IsBlankRow(i) = False Then

                meisaiRow = ShinkokushoInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.NewM_HtsSaigaiSonshitsuMeisaiRow
                meisaiRow.JimushoID = UserContext.JimushoID
                meisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' MeisaiID counts only the rows actually added, so it runs 0, 1, 2… without gaps.
                ' It equals the sheet row index only when no rows are skipped, which is the
                ' isPageSelect False case.
                meisaiRow.MeisaiID = myIndex

                With meisaiRow
                    .NShisanShuruiKbn = GetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanShuruiKbn, i))
                    .NShisanShurui = GetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanShurui, i))
                    .NSaigaiMaeChoboGaku = GetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.SaigaiMaeChoboGaku, i))
                    .NShisanMesshitsuGaku = GetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.ShisanMesshitsuGaku, i))
                    .NHigaiKaifukuHiyouGaku = GetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HigaiKaifukuHiyouGaku, i))
                    .NHigaiBoshiGaku = GetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HigaiBoshiGaku, i))
                    .NSonshitsuGakuTotal = GetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.SonshitsuGakuTotal, i))
                    .NHokenKinOrSongaiBaishoKinGaku = GetNValue(shtSaigaiSonshitsuMeisai, New Position(SheetColumnIndex.HokenKinOrSongaiBaishoKinGaku, i))
                End With

                ShinkokushoInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.AddM_HtsSaigaiSonshitsuMeisaiRow(meisaiRow)
                myIndex += 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Sheet column positions. ShisanShuruiGaido takes index 1, which moves ShisanShurui to 2 and
    ''' HokenKinOrSongaiBaishoKinGaku to 8. Adding or removing a member shifts every later column
    ''' used by the fill, read and blank-check code.
    ''' </summary>
    Private Enum SheetColumnIndex
        ShisanShuruiKbn = 0
        ShisanShuruiGaido
        ShisanShurui
        SaigaiMaeChoboGaku
        ShisanMesshitsuGaku
        HigaiKaifukuHiyouGaku
        HigaiBoshiGaku
        SonshitsuGakuTotal
        HokenKinOrSongaiBaishoKinGaku
    End Enum

    ''' <summary>
    ''' A row counts as blank only if its ShisanShurui text is empty and every amount column
    ''' converts through NDec to 0. It returns False at the first cell that breaks this.
    ''' ShisanShuruiGaido is not checked.
    ''' </summary>
    Private Function IsBlankRow(ByVal rowIndex As Integer) As Boolean

        For Each index As Integer In {
                                        SheetColumnIndex.ShisanShurui
                                     }
            ' The kind name is judged by its displayed Text, not its Value, so any visible text
            ' makes the row non-blank.
            If Not String.IsNullOrEmpty(shtSaigaiSonshitsuMeisai(index, rowIndex).Text) Then
                Return False
            End If
        Next

        For Each index As Integer In {
                                        SheetColumnIndex.ShisanShuruiKbn,
                                        SheetColumnIndex.SaigaiMaeChoboGaku,
                                        SheetColumnIndex.ShisanMesshitsuGaku,
                                        SheetColumnIndex.HigaiKaifukuHiyouGaku,
                                        SheetColumnIndex.HigaiBoshiGaku,
                                        SheetColumnIndex.SonshitsuGakuTotal,
                                        SheetColumnIndex.HokenKinOrSongaiBaishoKinGaku
                                     }

            ' A numeric cell holding 0 is treated like an empty one, so a row with no kind text
            ' and only zero amounts is dropped by GetData(True).
            If Not NDec(shtSaigaiSonshitsuMeisai(index, rowIndex).Value) = 0 Then
                Return False
            End If
        Next
        Return True

    End Function

    ''' <summary>
    ''' Builds the guide list for kind ShuruiB16 from the shared CmmKomokuGuideData, then points
    ''' guiShurui at this sheet and its current active position before showing it through
    ''' guiShuruiObserver.
    ''' </summary>
    Private Sub ShowGuidKubun()
        Dim guideResult As GuideResultData

        With shtSaigaiSonshitsuMeisai
            guideResult = New GuideResultData
            guideResult.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

            guiShurui.TargetWorkSheet = shtSaigaiSonshitsuMeisai
            ' The target position is captured here, before the guide opens, so a choice made in
            ' the guide is tied to the cell that was active when it was opened.
            guiShurui.TargetWorkSheetPosition = .ActivePosition
            .Refresh()

            guiShuruiObserver.ShowGuide(guideResult)
        End With

    End Sub

    ''' <summary>
    ''' Turns on SF2 and SF3 as guide forward and back keys on the parent form's uclBaseFunction,
    ''' then opens the guide. A sender that is not a Control makes it return with nothing changed.
    ''' Any exception, including a missing uclBaseFunction, is caught and shown as an error message
    ''' instead of being thrown.
    ''' </summary>
    Private Sub EstablishFunctionButtonGuide(ByVal sender As Object)
        Try
            Dim targetControl As Control
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            If TypeOf sender Is Control Then
                targetControl = CType(sender, Control)
            Else
                Exit Sub
            End If

            With uclBaseFunction
                .SF2Enabled = True
                .SF3Enabled = True
                .SF2KeyText = "案内前進"
                .SF3KeyText = "案内後退"
                ' Switches off the IME for the active cell while the guide is up.
                shtSaigaiSonshitsuMeisai.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable

                ShowGuidKubun()
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes EstablishFunctionButtonGuide by blanking the SF2 and SF3 labels and disabling both
    ''' keys. It has no Try block, so failures reach the caller, and a sender that is not a Control
    ''' leaves the keys as they are.
    ''' </summary>
    Private Sub CancellationFunctionButtonGuide(ByVal sender As Object)
        Dim targetControl As Control
        Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        If TypeOf sender Is Control Then
            targetControl = CType(sender, Control)
            With uclBaseFunction
                .SF2KeyText = ""
                .SF3KeyText = ""
                .SF2Enabled = False
                .SF3Enabled = False
            End With
        End If

    End Sub
    ''' <summary>
    ''' Enables the row keys: F6 add row, F7 insert row, F8 delete row, SF6 detail forward and SF7
    ''' detail back. Like the guide version, it leaves a sender that is not a Control alone and
    ''' shows exceptions as an error message.
    ''' </summary>
    Private Sub EstablishFunctionButton(ByVal sender As Object)
        Try
            Dim target As Control
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            If TypeOf sender Is Control Then
                target = CType(sender, Control)
            Else
                Exit Sub
            End If

            With uclBaseFunction
                .F6Enabled = True
                .F7Enabled = True
                .F8Enabled = True
                .SF6Enabled = True
                .SF7Enabled = True
                .F6KeyText = "行追加"
                .F7KeyText = "行挿入"
                .F8KeyText = "行削除"
                .SF6KeyText = "明細前進"
                .SF7KeyText = "明細後退"
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Blanks the labels and disables the same five keys that EstablishFunctionButton turned on; it
    ''' does nothing when the sender is not a Control.
    ''' </summary>
    Private Sub CancellationFunctionButton(ByVal sender As Object)
        Dim target As Control
        Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

        If TypeOf sender Is Control Then
            target = CType(sender, Control)

            With uclBaseFunction
                .F6KeyText = ""
                .F7KeyText = ""
                .F8KeyText = ""
                .SF6KeyText = ""
                .SF7KeyText = ""

                .F6Enabled = False
                .F7Enabled = False
                .F8Enabled = False
                .SF6Enabled = False
                .SF7Enabled = False

            End With
        End If

    End Sub

    ''' <summary>制御情報計算処理を行います。</summary>
    ''' <remarks>制御情報計算処理は、以下を行います。
    ''' <list type="bullet">
    ''' <item><description>被災資産明細の現在の情報から別表の値を計算します。</description></item>
    ''' <item><description>計算ロジック処理の完了後、計算後の値を保持します。</description></item>
    ''' </list>
    ''' </remarks>
    Private Sub CalcControl()
        ' Uses ShinkokushoInputData as it stands and does not read the screen first. Values typed
        ' since the last GetData are therefore not included, and nothing is redrawn afterwards.
        Using ds = (New Global.Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsSaigaiSonshitsuCalcLogicGW).CalcControl(UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))
            SetCalcData(ds, Me.ShinkokushoInputData)
        End Using
    End Sub

    ''' <summary>別表計算処理を行います。</summary>
    ''' <remarks>別表計算処理は、以下を行います。
    ''' <list type="bullet">
    ''' <item><description>被災資産明細の現在の情報から別表の値を計算します。</description></item>
    ''' <item><description>計算ロジック処理の完了後、計算後の値を保持し、画面に反映します。</description></item>
    ''' </list>
    ''' </remarks>
    Private Sub CalcBeppyo()
        '明細データの取得
        '（計算処理用において必要なため）
        GetData(False)

        '計算処理
        Using ds = (New Global.Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsSaigaiSonshitsuCalcLogicGW).CalcBeppyo(UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))
            ' SetCalcData writes the results into the same ShinkokushoInputData that both Set
            ' methods read next, so it must run before they redraw. Because GetData(False) kept
            ' every sheet row, the redraw lays the detail rows back onto the same row positions
            ' they came from.
            SetCalcData(ds, Me.ShinkokushoInputData)
        End Using

        '明細データの表示
        SetDataSaigaiSonshitsuMeisai()

        '別表データの表示
        SetDataSaigaiSonshitsu()

    End Sub

End Class
