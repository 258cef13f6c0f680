' Fills an account sheet from the accounting dataset, lets the user put unassigned account codes
' into the active cell, and on F10 writes the chosen amounts into the tax return input data. The
' return data is then sent through the service gateways for recalculation. ReadDs fills shtKamoku
' and four hashtables keyed by sheet row, and ZaimuData_TokiRiekiInyo later reads the amount table
' by those keys. JigyoNendoFile sets the fiscal-year bounds that the F10 handler compares with the
' client context. F8 reselects the client and reinitialises, and F12 and SF12 close forms. Each
' ZaimuData_ step is gated by its check box, except the capital amount step, which runs on every
' apply.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports System.Text.RegularExpressions


Partial Public Class frmHtsZaiInyo
    Inherits Framework.UI.FormBase

#Region "入力Sheetに読込処理"
    ''' <summary>
    ''' Rebuilds shtKamoku from C_ZaiInyoKamokuInfo with one sheet row per data row, in table order.
    ''' It refills hsTblName, hsTblKingaku, hsTblRow and hsTblIchiCD, keyed by that sheet row index.
    ''' If any step throws, it shows ID_ERR_YomikomiNG and returns False.
    ''' </summary>
    Private Function ReadDs() As Boolean
        Dim rowNo As Int32 = 0
        Dim MessageData As New MessageInfoData

        Dim FwkMessageInfoLogicGW As New FwkMessageInfoLogicGW


        Try
            ' ハッシュテーブル初期化
            hsTblRow.Clear()
            hsTblName.Clear()
            hsTblKingaku.Clear()
            hsTblIchiCD.Clear()

            ' Painting stays suspended while rows and borders are rewritten, and is switched back
            ' on only on the success path.
            shtKamoku.Redraw = False

            '罫線の設定
            Dim ln As New BorderLine(Color.Gray, BorderLineStyle.ThinSolid)
            ' Covers columns A to C over every existing sheet row, so colours and cell info from a
            ' previous load are wiped before rows are rewritten.
            Dim rng As New Range("A1:C" + shtKamoku.Rows.Count.ToString)
            '罫線を描画するので色をクリアする
            shtKamoku.SetCellInfo(rng, CellInfo.ColorAndPattern, Color.Empty)
            shtKamoku.Clear(rng, DataTransferMode.RangeInfo)

            Dim ds As DataTable = kamokuInfoDS.Tables("C_ZaiInyoKamokuInfo")
            For i As Integer = 0 To ds.Rows.Count - 1
                ' When the data has more rows than the sheet, a row is inserted at rowNo. It gets
                ' height 25 and the style of the first row, and its three values are blanked.
                If rowNo > shtKamoku.MaxRows - 1 Then
                    shtKamoku.InsertRow(rowNo, False)
                    shtKamoku.Rows(rowNo).Height = 25
                    shtKamoku.Copy(shtKamoku, New Range("A1:C1"), New Position(0, rowNo), DataTransferMode.StyleInfo)
                    shtKamoku.Item(0, rowNo).Value = Nothing
                    shtKamoku.Item(1, rowNo).Value = Nothing
                    shtKamoku.Item(2, rowNo).Value = Nothing
                End If

                ' A code of 0 is shown as an empty cell, and btnTsuika_Click skips rows whose code
                ' cell is empty.
                If NInt(ds.Rows(i).Item("KamokuCode")) = 0 Then
                    shtKamoku.Item(0, rowNo).Value = ""
                Else
                    shtKamoku.Item(0, rowNo).Value = NStr(ds.Rows(i).Item("KamokuCode"))
                End If
                ' The name is trimmed and every half-width space is removed; hsTblName stores the
                ' same cleaned value.
                shtKamoku.Item(1, rowNo).Value = Replace(Trim(NStr(ds.Rows(i).Item("KamokuHyojiName"))), " ", "")

                ' A nonzero balance is shown as grouped text, so 1234567 becomes "1,234,567"; zero
                ' is stored as the number 0. hsTblKingaku keeps the unformatted decimal.
                If NDec(ds.Rows(i).Item("Zandaka")) = 0 Then
                    shtKamoku.Item(2, rowNo).Value = 0
                Else
                    shtKamoku.Item(2, rowNo).Value = Format(NDec(ds.Rows(i).Item("Zandaka")), "#,##0")
                End If

                hsTblName.Add(rowNo, Replace(Trim(NStr(ds.Rows(i).Item("KamokuHyojiName"))), " ", ""))
                If NDec(ds.Rows(i).Item("Zandaka")) = 0 Then
                    hsTblKingaku.Add(rowNo, 0)
                Else
                    hsTblKingaku.Add(rowNo, NDec(ds.Rows(i).Item("Zandaka")))
                End If

                ' Keys run from 0 to n-1 with no gaps, which ZaimuData_TokiRiekiInyo relies on
                ' when it reads hsTblKingaku at Count-1 and Count-2.
                hsTblRow.Add(rowNo, rowNo)

                ' Only an all-digit NaibuCode goes into hsTblIchiCD, so that table can hold fewer
                ' entries than the others. For example, "521" is added, but "52A" or an empty
                ' value is not.
                If Regex.IsMatch(NStr(ds.Rows(i).Item("NaibuCode")), "^[0-9]+$") Then
                    hsTblIchiCD.Add(rowNo, NInt(ds.Rows(i).Item("NaibuCode")))
                End If

                rowNo += 1
            Next

            '罫線の再描画
            rng = New Range("A1:C" + shtKamoku.Rows.Count.ToString)
            ' The range is rebuilt here because InsertRow may have grown the sheet since the first
            ' range was made.
            shtKamoku.SetBorder(rng, ln, Borders.All)
            shtKamoku.SetCellInfo(rng, CellInfo.ColorAndPattern, Color.Empty)
            shtKamoku.EditType = EditType.Logical

            shtKamoku.Columns(0).AlignHorizontal = AlignHorizontal.Center
            shtKamoku.Columns(1).AlignHorizontal = AlignHorizontal.Left
            shtKamoku.Columns(2).AlignHorizontal = AlignHorizontal.Right

            shtKamoku.Redraw = True

            Return (True)

        Catch ex As Exception
            ShowMessage("ID_ERR_YomikomiNG", MessageType.ErrorMessage)
            Return (False)
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Reads the fiscal-year file under m_EsmDir and sets m_FromJigyoNendo and m_ToJigyoNendo from
    ''' the first two tab-separated fields of each line, so the last line wins. An empty file leaves
    ''' both fields unchanged and still returns True. A missing file or an unparseable field shows
    ''' ID_ERR_YomikomiNG and returns False.
    ''' </summary>
    Private Function JigyoNendoFile() As Boolean
        Dim rowNo As Integer = 0
        Dim MessageData As MessageInfoData = New MessageInfoData
        Dim FwkMessageInfoLogicGW As FwkMessageInfoLogicGW = New FwkMessageInfoLogicGW
        Dim file As String = m_EsmDir + "\DATA\ZAI\D3\ZaiJigyoNendo.TXT"

        Dim Str As String
        Dim StrArray As String()
        Try
            Using reader As New System.IO.StreamReader(file, System.Text.Encoding.Default)
                Do While reader.Peek() <> -1
                    Str = reader.ReadLine
                    StrArray = Str.Split(vbTab)
                    ' Each field is read as eight digits, year then month then day, and joined
                    ' with slashes before Date.Parse.
                    m_FromJigyoNendo = Date.Parse(Mid(StrArray(0), 1, 4) + "/" + Mid(StrArray(0), 5, 2) + "/" + Mid(StrArray(0), 7, 2))
                    m_ToJigyoNendo = Date.Parse(Mid(StrArray(1), 1, 4) + "/" + Mid(StrArray(1), 5, 2) + "/" + Mid(StrArray(1), 7, 2))
                Loop
            End Using

            Return True
        Catch ex As Exception
            ShowMessage("ID_ERR_YomikomiNG", MessageType.ErrorMessage)
            Return False
        End Try
    End Function

#Region "追加処理"
    ''' <summary>
    ''' Fills the empty active cell with codes of selected shtKamoku rows that IsAssignKamoku
    ''' reports as unassigned. Column 1 takes one code; column 0 takes up to two, and the second
    ''' goes into column 1 of the same row if that cell is empty. Nothing happens when there is no
    ''' active sheet, the active cell has text, or nothing is selected.
    ''' </summary>
    Private Sub btnTsuika_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTsuika.Click
        Dim kamokuCodeNumeric As Integer, kamokuCodeStr As String
        Try
            If ActiveSheet Is Nothing Then
                ' シート未指定の場合は処理をしない
                Return
            End If
            ' -1 marks an unused slot; the slots receive the first and second unassigned codes
            ' found.
            Dim nullKamokuCodes() As Integer = {-1, -1}
            Dim activePosi As Position = ActiveSheet.ActivePosition
            Try
                If Not String.Empty.Equals(ActiveSheet(activePosi.Column, activePosi.Row).Text) Then
                    Return
                End If
                Dim kamokuRange() As Range = shtKamoku.GetBlocks(BlocksType.CellRanges)
                If kamokuRange.Length <= 0 Then
                    Return
                End If
                Dim nullKamokuIndex As Integer = 0
                ' The blocks are ordered by KamokuCodeRowComparer before scanning, so which codes
                ' are picked follows that order, not the order of selection.
                Array.Sort(kamokuRange, New KamokuCodeRowComparer())
                For Each blockRange As Range In kamokuRange
                    For currentRow As Integer = blockRange.TopRow To blockRange.BottomRow
                        kamokuCodeStr = shtKamoku(0, currentRow).Text
                        If Not String.Empty.Equals(kamokuCodeStr) Then
                            ' CInt throws on non-numeric text, and the outer handler shows that as
                            ' an error message.
                            kamokuCodeNumeric = CInt(kamokuCodeStr)
                            If Not IsAssignKamoku(kamokuCodeNumeric) Then
                                nullKamokuCodes(nullKamokuIndex) = kamokuCodeNumeric
                                nullKamokuIndex = nullKamokuIndex + 1
                                ' The scan stops once the target column has enough codes: two for
                                ' column 0, one for column 1.
                                If activePosi.Column = 0 AndAlso nullKamokuIndex = 2 Then
                                    GoTo label
                                ElseIf activePosi.Column = 1 AndAlso nullKamokuIndex = 1 Then
                                    GoTo label
                                End If
                            End If
                        End If
                    Next
                Next
            Catch ex As Exception
                Throw ex
            End Try
' Reached either by GoTo or after the whole selection has been scanned.
label:
            Try
                ' If the selection has no unassigned code, the sheet is left untouched.
                If nullKamokuCodes(0) = -1 Then Return

                If activePosi.Column = 1 Then
                    SetInyoKamoku(ActiveSheet, activePosi.Column, activePosi.Row, nullKamokuCodes(0))
                ElseIf activePosi.Column = 0 Then
                    SetInyoKamoku(ActiveSheet, activePosi.Column, activePosi.Row, nullKamokuCodes(0))
                    If nullKamokuCodes(1) <> -1 AndAlso String.Empty.Equals(ActiveSheet(activePosi.Column + 1, activePosi.Row).Text) Then
                        SetInyoKamoku(ActiveSheet, activePosi.Column + 1, activePosi.Row, nullKamokuCodes(1))
                    End If
                End If
                ' Runs for the target row only after the codes are written.
                CalcInyoKamoku(ActiveSheet, activePosi.Row)
                Return
            Catch ex As Exception
                Throw ex
            End Try
        Catch ex As Exception
            Dim errorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' Called once per filled cell from btnTsuika_Click, so it can run twice on the same row when
    ''' the active column is 0.
    ''' </summary>
    Private Sub SetInyoKamoku(ByVal targetSheet As Sheet, ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal kamokuCodeNumeric As Integer)
        targetSheet(columnIndex, rowIndex).Text = kamokuCodeNumeric.ToString
        '引用科目表TableのActiveStateがTrueにする
        AssignKamoku(kamokuCodeNumeric)
    End Sub
#End Region


#Region " F8 Business logic "
    ''' <summary>
    ''' Saves the sheet state, then lets the user pick a client through DisplayfrmZaiSel and
    ''' restores the previous ID and name if none was set. A different client triggers the
    ''' ID_ERR_KomonsakiHenko question. Yes also clears the quoted account rows and the ZaiInyoKbn
    ''' flag before ZaimuInitialize, while No only reinitialises.
    ''' </summary>
    Private Sub JalnorexFunctionControl1_F8KeyDown() Handles JalnorexFunctionControl1.F8KeyDown
        GetDataInyoKamoku()

        ' Held before the dialog, which can overwrite m_KomonsakiID and m_KomonsakiName.
        Dim MaeKomonsakiID As String = m_KomonsakiID
        Dim MaeKomonsakiName As String = m_KomonsakiName

        DisplayfrmZaiSel()

        If m_KomonsakiID Is Nothing Then
            m_KomonsakiID = MaeKomonsakiID
            m_KomonsakiName = MaeKomonsakiName
        Else
            If Not MaeKomonsakiID = m_KomonsakiID Then
                If ShowMessage("ID_ERR_KomonsakiHenko", MessageType.ConfirmMessage) = DialogResult.Yes Then
                    ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()
                    ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SetZaiInyoKbnNull()
                    ZaimuInitialize()
                Else
                    ZaimuInitialize()
                End If
            End If
        End If

        lblKomonsakiName.Text = String.Format("{0} {1}", m_KomonsakiID, m_KomonsakiName)
    End Sub
#End Region

#Region " F10 Business logic "
    ''' <summary>
    ''' After an optional fiscal-year check, saves the sheet state and copies the checked items into
    ''' ShinkokushoInputData. It then runs ZaiInyo and the applied-amount calculation on the
    ''' converted data set, writes the result back and closes the form. Any exception, including the
    ''' Pap05Exception from ZaimuDataInyo, is shown as an error and the form stays open.
    ''' </summary>
    Private Sub JalnorexFunctionControl1_F10KeyDown() Handles JalnorexFunctionControl1.F10KeyDown
        Try
            ' When InyoMotoKbn is set and either bound read by JigyoNendoFile differs from the
            ' client's fiscal year, ID_Con_JigyoNendoFuicchi is asked. Answering No closes the
            ' form without applying anything.
            If InyoMotoKbn AndAlso ((m_FromJigyoNendo <> UserContext.Komonsaki.FromJigyoNendo) Or (m_ToJigyoNendo <> UserContext.Komonsaki.ToJigyoNendo)) Then
                If ShowMessage("ID_Con_JigyoNendoFuicchi", MessageType.ConfirmMessage) = DialogResult.No Then
                    CloseMe()
                    Exit Sub
                End If
            End If

            ' データ引用
            GetDataInyoKamoku()
            ' 税の申告データへ戻す
            ZaimuDataInyo()

            ' ZaimuDataInyo has to run before ToDataSetShinkokushoData, so the converted data set
            ' already contains the values it wrote.
            Dim sinkokuData As DataSet
            Dim gw As New HtsZaiInyoBusinessLogicGW
            Dim teiFuTekiyogakumeisaiCalc As New HtsTekiyogakumeisaiCalcLogicGW
            sinkokuData = gw.ZaiInyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

            '適用額内訳を計算
            sinkokuData = teiFuTekiyogakumeisaiCalc.Calc(UserContext, sinkokuData)

            HtsCommon.SetCalcData(sinkokuData, ShinkokushoInputData)
            sinkokuData.Dispose()
            sinkokuData = Nothing
            gw = Nothing

            '引用完了メッセージ
            UIUtil.ShowMessage(UserContext, "ID_Msg_InyoEnd", "", "", "", "", "", "")
            CloseMe()
        Catch ex As Exception
            Dim errorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "F12 Business logic"
    Private Sub JalnorexFunctionControl1_F12KeyDown() Handles JalnorexFunctionControl1.F12KeyDown
        CloseMe()
    End Sub
#End Region

#Region "SF12 Business logic"
    Private Sub JalnorexFunctionControl1_SF12KeyDown() Handles JalnorexFunctionControl1.SF12KeyDown
        FormController.Instance.AllClose()
    End Sub
#End Region

#Region "メッセージ"
    ''' <summary>
    ''' Shows the message for Err_ID. Msg_Number 0 gives an error with OK/Cancel, 1 a warning with
    ''' OK/Cancel, and 2 a warning with OK only. It returns True only for result 1; any other
    ''' Msg_Number shows nothing, leaves result at 0 and returns False.
    ''' </summary>
    Private Function ShowErrMessage(ByVal Err_ID As String, ByVal Msg_Number As Integer) As Boolean

        Dim result As Integer
        Dim rtnFlg As Boolean = False

        Dim MessageData As New MessageInfoData
        Dim FwkMessageInfoLogicGW As New FwkMessageInfoLogicGW

        MessageData = FwkMessageInfoLogicGW.GetMessageInfo(UserContext, Err_ID, "", "", "", "", "", "")

        Select Case Msg_Number
            Case 0
                result = UIUtil.ShowErrorMessage(MessageData.MessageContents, MessageBoxButtons.OKCancel, MessageBoxIcon.Error, False)
            Case 1
                result = UIUtil.ShowWarningMessage(MessageData.MessageContents, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, False)
            Case 2
                result = UIUtil.ShowWarningMessage(MessageData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)
        End Select

        If result = 1 Then '1:OK　2:ESC
            rtnFlg = True
        Else
            rtnFlg = False
        End If

        Return rtnFlg
    End Function
#End Region

#Region "税データへ戻す"
    ''' <summary>
    ''' Copies each checked item from the quoted data into its tax form row. Any failure is rethrown
    ''' as Pap05Exception with the original as the inner exception.
    ''' </summary>
    Private Sub ZaimuDataInyo()
        Try
            If cboZaiUriageInyo.Checked Then
                'ー－－－売上金額への引用
                ZaimuData_UriagekinInyo()
            End If

            If cboTokiRiekiInyo.Checked Then
                '－－－－当期利益
                ZaimuData_TokiRiekiInyo()
            End If

            ' The interim tax amount is the sum of InyokamokuKingaku over quoted rows whose
            ' InyoChoHyoKbn is '4'.
            If cboZaiNozeiJutoKinInyo.Checked Then
                '－－－－損金の額に算入された中間納税額

                ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0).NKuriireNozeiJutoKin =
                ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Compute("SUM(InyokamokuKingaku)", "InyoChoHyoKbn='4'")

            End If

            If cboKashidaoreHikiateSonyuInyo.Checked Then
                '－－－－貸倒引算入額への引用
                ZaimuData_KashidaoreHikiateSonyuInyo()
            End If

            If cboHenpinChoseiHikiateInyo.Checked Then
                '－－－－返品調整引当金繰入額への引用
                ZaimuData_HenpinChoseiHikiateInyo()
            End If

            If cboKashidaoreKanjoInyo.Checked Then
                '－－－－貸倒れ額算入額への引用
                ZaimuData_KashidaoreKanjoInyo()
            End If


            If cboKosaihiKanjoKamokuInyo.Checked Then
                '－－－－交際費等損金算入額
                ZaimuData_KosaihiKanjoKamokuInyo()
            End If
            ZaimuData_ShihonJoyokinGakuInyo()
        Catch ex As Exception
            Throw New Pap05Exception("財務会計システムデータ引用処理を行う時エラーが発生しました。", ex)
        End Try
    End Sub
    ' 売上金額　将来追加方法
    Private Sub ZaimuData_UriagekinInyo()
        ' Sums the balances of nonzero rows with ShukeiCode 4005, 4006 or 4022, adding when
        ' SeifuKbn is "正" and subtracting otherwise. For example, 5,000,000 marked 正 and 200,000
        ' unmarked give 4,800,000.
        Dim B010CommonRow As Hts.Data2025.HtsB010CommonData.M_HtsB010CommonRow
        B010CommonRow = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
        Dim strFilter As String
        Dim decSales As Decimal = 0
        strFilter = "ShukeiCode IN(4005,4006,4022) AND ZANDAKA <> 0"

        For Each dataRow1 As DataRow In kamokuInfoDS.Tables("C_ZaiInyoKamokuInfo").Select(strFilter)
            If NStr(dataRow1.Item("SeifuKbn")).Equals("正") Then
                decSales += NDec(dataRow1.Item("Zandaka"))
            Else
                decSales += NDec(dataRow1.Item("Zandaka")) * -1
            End If
        Next

        ' RoundUp with -6 works at the millions place, and the division stores UriageKingaku in
        ' units of one million.
        B010CommonRow.UriageKingaku = Framework.Library.Math.RoundUp(decSales, -6) / 1000000
        B010CommonRow = Nothing
    End Sub
    ' 当期利益　将来追加方法
    Private Sub ZaimuData_TokiRiekiInyo()

        ' hsTblKingaku keys are the ReadDs sheet rows, so Count-1 is the last account row and
        ' Count-2 the one before it; with 40 rows these are keys 39 and 38. With InyoMotoKbn the
        ' second-to-last balance is taken, otherwise the last.
        Dim B04Row As Hts.Data2025.HtsB04Data.M_HtsB04Row = ShinkokushoInputData.HtsB04Data.M_HtsB04(0)
        If hsTblKingaku(hsTblKingaku.Count - 2) IsNot DBNull.Value Then
            If InyoMotoKbn = True Then
                B04Row.NTokiriekiSogaku = CDec(hsTblKingaku(hsTblKingaku.Count - 2))
            Else
                B04Row.NTokiriekiSogaku = CDec(hsTblKingaku(hsTblKingaku.Count - 1))
            End If
        End If

        B04Row = Nothing
        Dim beppyoRelationRow As Hts.Data2025.HtsBeppyoRelationData.M_HtsBeppyoRelationRow
        '別表関連データ
        beppyoRelationRow = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0)
        ' Set to False each time this item is quoted, whichever balance was taken.
        beppyoRelationRow.ShotokuCalcNozeiJutoKbn = False
        beppyoRelationRow = Nothing
    End Sub
    ' 貸倒引当金算入額　将来追加方法
    Private Sub ZaimuData_KashidaoreHikiateSonyuInyo()
        ' The first quoted row with InyoChoHyoKbn 0, in MeisaiId order, becomes NToukiKuriireGaku.
        ' If there is no such row, the field keeps its value.
        Dim targetRow As HtsB11x01x02Data.M_HtsB11x01x02Row
        Dim inyoRows() As HtsInyoKamokuData.M_HtsInyoKamokuRow
        targetRow = ShinkokushoInputData.HtsB11x01x02Data.M_HtsB11x01x02(0)

        inyoRows = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Select("InyoChoHyoKbn = 0", "MeisaiId")
        If 0 < inyoRows.Length Then
            targetRow.NToukiKuriireGaku = inyoRows(0).NInyokamokuKingaku
        End If
        targetRow = Nothing
        inyoRows = Nothing
    End Sub
    ' 返品調整引当金繰入額　将来追加方法
    Private Sub ZaimuData_HenpinChoseiHikiateInyo()

        ' Follows the same pattern as the bad-debt provision, but uses InyoChohyoKbn 1 and writes
        ' NTokiKuriireGaku.
        Dim targetRow As HtsB11x02Data.M_HtsB11x02Row
        Dim inyoRows() As HtsInyoKamokuData.M_HtsInyoKamokuRow

        targetRow = ShinkokushoInputData.HtsB11x02Data.M_HtsB11x02(0)

        inyoRows = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Select("InyoChohyoKbn=1", "MeisaiID")

        If 0 < inyoRows.Length Then
            targetRow.NTokiKuriireGaku = inyoRows(0).NInyokamokuKingaku
        End If
        targetRow = Nothing
        inyoRows = Nothing
    End Sub
    ' 貸倒引当金取崩額　将来追加方法
    Private Sub ZaimuData_KashidaoreKanjoInyo()
        ' Replaces the detail table with exactly 12 rows, MeisaiID 0 to 11, filled in MeisaiID
        ' order from quoted rows with InyoChohyoKbn 2. Quoted rows beyond the twelfth are dropped.
        ' For example, 3 quoted rows fill IDs 0 to 2 and leave 3 to 11 without name or balance.
        Dim inyoRows() As HtsInyoKamokuData.M_HtsInyoKamokuRow
        Dim rows As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow
        ShinkokushoInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Clear()

        inyoRows = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Select("InyoChohyoKbn=2", "MeisaiID")

        For rowIndex As Integer = 0 To 11
            rows = ShinkokushoInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.NewM_HtsB11x01x02MeisaiRow
            rows.JimushoID = UserContext.JimushoID
            rows.NaibuID = UserContext.Komonsaki.NaibuID
            rows.MeisaiID = rowIndex
            If rowIndex < inyoRows.Length Then
                rows.NKamokuName = inyoRows(rowIndex).NInyokamokuName
                rows.NKimatsuZandaka = inyoRows(rowIndex).NInyokamokuKingaku
            End If

            ShinkokushoInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.AddM_HtsB11x01x02MeisaiRow(rows)
        Next rowIndex
        rows = Nothing
        inyoRows = Nothing
    End Sub
    ' 交際費等損金算入額　将来追加方法
    Private Sub ZaimuData_KosaihiKanjoKamokuInyo()
        ' The first quoted row with InyoChohyoKbn 3 sets NKosaihiShishutsuGaku on M_HtsB15. The
        ' detail table is rebuilt with MeisaiID 1 to 19, each taking the quoted row at the same
        ' index, so index 0 feeds only the total. For example, 5 quoted rows fill details 1 to 4
        ' and leave 5 to 19 empty.
        Dim targetRow As HtsB15Data.M_HtsB15Row
        Dim inyoRows() As HtsInyoKamokuData.M_HtsInyoKamokuRow
        Dim meisai_row As HtsB15MeisaiData.M_HtsB15MeisaiRow
        Dim rowIndex As Integer
        ' 別表十五（一）　十五（二）
        ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.Clear()

        inyoRows = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Select("InyoChohyoKbn=3", "MeisaiID")
        If 0 < inyoRows.Length Then
            targetRow = ShinkokushoInputData.HtsB15Data.M_HtsB15(0)
            targetRow.NKosaihiShishutsuGaku = inyoRows(0).NInyokamokuKingaku
        End If

        ' 別表十五（二）への科目引用
        For rowIndex = 1 To 19
            meisai_row = ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.NewM_HtsB15MeisaiRow
            meisai_row.JimushoID = UserContext.JimushoID
            meisai_row.NaibuID = UserContext.Komonsaki.NaibuID
            meisai_row.MeisaiID = rowIndex
            If rowIndex < inyoRows.Length Then
                meisai_row.NKamokuName = inyoRows(rowIndex).NInyokamokuName
                meisai_row.NShishutsuGaku = inyoRows(rowIndex).NInyokamokuKingaku
            End If

            ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.AddM_HtsB15MeisaiRow(meisai_row)
        Next rowIndex
        targetRow = Nothing
        meisai_row = Nothing
        inyoRows = Nothing
    End Sub
    ' 資本等の金額　将来追加方法
    Private Sub ZaimuData_ShihonJoyokinGakuInyo()
        ' Rows accepted by MatchesNaibuCode, against the codes 521 and 523, are passed to
        ' AddZandaka, and ZandakaTotal becomes ShihonJoyokinGaku. This step is called from
        ' ZaimuDataInyo outside any check box, so ShihonJoyokinGaku is overwritten even when no
        ' box is checked.
        Dim accumulator As New ShihonJoyokinAccumulator With {.NaibuCodes = New List(Of Integer) From {521, 523}}
        accumulator.ZandakaTotal = 0
        kamokuInfoDS.Tables("C_ZaiInyoKamokuInfo").AsEnumerable().Where(AddressOf accumulator.MatchesNaibuCode).ToList().ForEach(AddressOf accumulator.AddZandaka)

        ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShihonJoyokinGaku = accumulator.ZandakaTotal
    End Sub
#End Region

End Class
