Imports Jalnorex.Pap05
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.2")>
Public Class frmHtsNofushoDofukenKakuteiInput

    ''' <summary>
    ''' Replaced in PageAfterSelect by the holder's bank set. The guide list and
    ''' NofuBankNameGuide_GuideClose both read its M_HtsCmmKomonsakiBank rows in BankID order, and
    ''' PageBeforeSelect hands it back to the holder.
    ''' </summary>
    Dim TblHtsCmmKomonsakiBank As CmmKomonsakiBankData = New CmmKomonsakiBankData()
    ''' <summary>
    ''' Source of the totals row: SetDataToSheet reads the first M_HtsChihoBasicInfo row from it. F9
    ''' swaps it for a freshly loaded set after the print dialog closes.
    ''' </summary>
    Dim TblHtsChihoBasicInfo As HtsChihoBasicInfoData = New HtsChihoBasicInfoData()
    ''' <summary>
    ''' Its first M_HtsBasicInfo row decides, through JigyoYoshikiKbn, which record table
    ''' GetRecordCount, GetC06ObjectValue and SetC06Value use. If that table has no rows, each of
    ''' those calls throws on the index.
    ''' </summary>
    Dim TblHtsBasicInfo As HtsBasicInfoData = New HtsBasicInfoData()
    ''' <summary>
    ''' Read only while there are no records. In that case shtNofusho_Scroll lets the first scroll
    ''' event pass without copying the position and sets this flag, so later events are copied to
    ''' the totals sheet.
    ''' </summary>
    Dim IsFirstRun As Boolean = False
    ''' <summary>
    ''' Created again on each PageAfterSelect. ShowNofuBankNameGuide, NofuBankNameGuide_GuideClose
    ''' and shtNofusho_LeaveCell all use it, so they rely on the page having been selected at least
    ''' once.
    ''' </summary>
    Private guiNofuBankNameObserver As HtsGuideObserver

    ''' <summary>
    ''' Each value is a row index in shtNofusho, and the handlers use the same numbers as literals:
    ''' 22 KazeiJimusho, 23 bank code and name, 25 zip code, 26 NofuTorimatome. Values 6 to 21 also
    ''' equal the column indexes of the matching amounts in row 0 of shtNofushoGokei.
    ''' </summary>
    Public Enum StrNofusho                      'シート上のデータの項目を管理

        TodofukenName = 0
        NofuTodofukenCode = 1
        NofuKozaNumber = 2
        NofuKanyusha = 3
        NofuShoriJiko = 4
        ''' <summary>
        ''' Rows 5, 6, 7, 10, 11, 12, 13 and 14 are the overridable cells. Each has a Kbn column in
        ''' the record table that is mirrored by the cell's write-only flag, and F5 toggles that
        ''' flag.
        ''' </summary>
        NofuKanriNumber = 5
        NofuHojinZeiwariGaku = 6
        NofudofuKintowari = 7
        NofudofuEntaikin = 8
        ''' <summary>
        ''' Rows 9, 15, 20 and 21 are passed over by Enter/Tab navigation. Of these, rows 9, 20 and
        ''' 21 are never read back by SetSheetToData.
        ''' </summary>
        NofudofuTotal = 9
        NofuJigyoShotokuwari = 10
        NofuJigyoFukakatiwari = 11
        NofuJigyoShihonwari = 12
        NofuJigyoShunyuwari = 13
        NofuJigyoChihohojintokubetsu = 14
        NofuJigyoChihohojintokubetsuTotal = 15
        NofuJigyoEntaikin = 16
        NofuJigyoKashoshinkokuKasan = 17
        NofuJigyoFushinkokuKasan = 18
        NofuJigyoJukasan = 19
        NofuJigyoTotal = 20
        Total = 21
        KazeiJimusho = 22
        ''' <summary>
        ''' In the odd column this row holds the guide's code cell, which SetDataToSheet sets to 0
        ''' each time. The bank name text sits in the even column beside it.
        ''' </summary>
        NofuBankName = 23
        NofuShitenName = 24
        ''' <summary>
        ''' The only row whose editor shtNofusho_KeyDown casts to a MaskEditor for Left/Right
        ''' handling. SetDataToSheet reshapes its stored value before display.
        ''' </summary>
        NofuTorimatomeZipCode = 25
        NofuTorimatome = 26

    End Enum

    'OVERRIDE：ページが選択された時に行う独自処理
    Protected Overrides Sub PageAfterSelect()

        Try

            ' From here on, the bank, totals and basic-info data are read through these fields.
            ' The record rows themselves are still reached through HtsNofushoOutputData by the C06
            ' helpers.
            TblHtsCmmKomonsakiBank = HtsNofushoOutputData.CmmKomonsakiBankData
            TblHtsChihoBasicInfo = HtsNofushoOutputData.HtsChihoBasicInfoData
            TblHtsBasicInfo = HtsNofushoOutputData.HtsBasicInfoData

            ' Read after TblHtsBasicInfo is assigned, because the choice of table that is counted
            ' depends on its first row.
            Dim RecordCount As Integer = GetRecordCount()

            'シートのコントロールをコントローラーからコントロール
            shtNofusho.Controller.IsFocusMoveOnEnter = False
            ' Enter and Tab are left to shtNofusho_KeyDown, which moves within a record's column,
            ' skips total rows and steps on to the next record instead of following the grid's
            ' default order.
            shtNofusho.Controller.IsMoveOnTab = False

            shtNofusho.Controller.InitCell()
            shtNofushoGokei.Controller.InitCell()

            ' The branches below reach 3 + 2 × RecordCount only from a sheet that has columns 3–5,
            ' with 3–4 as the first record's pair and 5 spare. For example, from 6 columns: 0
            ' records leaves 3 columns, 1 record leaves 5, and 4 records leave 5 + 3 × 2 = 11.
            If shtNofusho.MaxColumns <> 3 + RecordCount * 2 Then
                If RecordCount = 0 Then
                    ' No records: columns 3 to 5 are removed, leaving only the three leading
                    ' columns.
                    shtNofusho.RemoveColumn(3, 3, False)
                End If

                If RecordCount = 1 Then
                    ' One record: only the spare column 5 is removed, leaving the single pair 3–4.
                    shtNofusho.RemoveColumn(5, 1, False)
                End If

                If RecordCount > 1 Then
                    ' AddRecord deletes column 5 itself and then appends RecordCount − 1 further
                    ' pairs copied from columns 3–4.
                    AddRecord(RecordCount - 1)
                End If
            End If

            ' HtsNofushoDofukenCalc comes after SetDataToSheet because it starts by reading the
            ' sheet back through SetSheetToData. It ends by redrawing, so the first view already
            ' shows calculated figures.
            If RecordCount > 0 Then
                SetDataToSheet()
                HtsNofushoDofukenCalc()
            Else
                ' Without records the totals row is zeroed. Columns 6 to 21 are the same ones
                ' SetDataToSheet fills from M_HtsChihoBasicInfo.
                shtNofushoGokei(0, 6).Value = 0
                shtNofushoGokei(0, 7).Value = 0
                shtNofushoGokei(0, 8).Value = 0
                shtNofushoGokei(0, 9).Value = 0
                shtNofushoGokei(0, 10).Value = 0
                shtNofushoGokei(0, 11).Value = 0
                shtNofushoGokei(0, 12).Value = 0
                shtNofushoGokei(0, 13).Value = 0
                shtNofushoGokei(0, 14).Value = 0
                shtNofushoGokei(0, 15).Value = 0
                shtNofushoGokei(0, 16).Value = 0
                shtNofushoGokei(0, 17).Value = 0
                shtNofushoGokei(0, 18).Value = 0
                shtNofushoGokei(0, 19).Value = 0
                shtNofushoGokei(0, 20).Value = 0
                shtNofushoGokei(0, 21).Value = 0
            End If

            ' Both sheets go back to the top left, so the two scroll handlers start from aligned
            ' rows.
            shtNofusho.TopLeft = New Position(0, 0)
            shtNofushoGokei.TopLeft = New Position(0, 0)

            Call InitFunctionButton()

            ' The fixed guide text is looked up by this form's Name through HtsFixGuideLogicGW and
            ' shown in the font that HtsCommon supplies.
            Dim objGudieDataLogicGW As New HtsFixGuideLogicGW
            Dim objGuideData As HtsFixGuideData = objGudieDataLogicGW.GetGuideData(UserContext, Me.Name)

            Me.lblKoteiGuide.Text = objGuideData.GetGuideinfo(Me.Name)
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)

            ' The observer is built only after the sheet has its final shape. The guide's title
            ' comes from GetKomosakiBankGuideTitle.
            guiNofuBankNameObserver = New HtsGuideObserver(Me, NofuBankNameGuide)
            NofuBankNameGuide.GuideTitle = GetKomosakiBankGuideTitle()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the shared function-key bar on the parent form to this page's set. F1, F2, F3, F9,
    ''' F10, F12, Shift+F1 and Shift+F12 are enabled, and the others are disabled with empty text.
    ''' F5 is disabled here too; the sheet's Enter and EnteredCell handlers enable it only over
    ''' overridable rows. Because shtNofusho_Leave calls this method again, F5 is off once focus has
    ''' left the sheet.
    ''' </summary>
    Private Sub InitFunctionButton()
        ' The bar is found by name on ParentForm. If FindControl returns Nothing, CType also
        ' yields Nothing and the first property assignment throws, which the caller's Catch
        ' reports.
        Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

        uclBaseFunction.F1Enabled = True
        uclBaseFunction.F1KeyText = "ヘルプ"

        uclBaseFunction.F2Enabled = True
        uclBaseFunction.F2KeyText = "前へ"

        uclBaseFunction.F3Enabled = True
        uclBaseFunction.F3KeyText = "次へ"

        uclBaseFunction.F4Enabled = False
        uclBaseFunction.F4KeyText = ""

        uclBaseFunction.F5Enabled = False
        uclBaseFunction.F5KeyText = ""

        uclBaseFunction.F6Enabled = False
        uclBaseFunction.F6KeyText = ""

        uclBaseFunction.F7Enabled = False
        uclBaseFunction.F7KeyText = ""

        uclBaseFunction.F8Enabled = False
        uclBaseFunction.F8KeyText = ""

        uclBaseFunction.F9Enabled = True
        uclBaseFunction.F9KeyText = "出力指示"

        uclBaseFunction.F10Enabled = True
        uclBaseFunction.F10KeyText = "確認へ"

        uclBaseFunction.F11Enabled = False
        uclBaseFunction.F11KeyText = ""

        uclBaseFunction.F12Enabled = True
        uclBaseFunction.F12KeyText = "終了"

        uclBaseFunction.SF1Enabled = True
        uclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"

        uclBaseFunction.SF2Enabled = False
        uclBaseFunction.SF2KeyText = ""

        uclBaseFunction.SF3Enabled = False
        uclBaseFunction.SF3KeyText = ""

        uclBaseFunction.SF4Enabled = False
        uclBaseFunction.SF4KeyText = ""

        uclBaseFunction.SF5Enabled = False
        uclBaseFunction.SF5KeyText = ""

        uclBaseFunction.SF6Enabled = False
        uclBaseFunction.SF6KeyText = ""

        uclBaseFunction.SF7Enabled = False
        uclBaseFunction.SF7KeyText = ""

        uclBaseFunction.SF8Enabled = False
        uclBaseFunction.SF8KeyText = ""

        uclBaseFunction.SF9Enabled = False
        uclBaseFunction.SF9KeyText = ""

        uclBaseFunction.SF10Enabled = False
        uclBaseFunction.SF10KeyText = ""

        uclBaseFunction.SF11Enabled = False
        uclBaseFunction.SF11KeyText = ""

        uclBaseFunction.SF12Enabled = True
        uclBaseFunction.SF12KeyText = "全終了"

    End Sub

    ''' <summary>
    ''' The relabelling depends on UserContext.Komonsaki.FromJigyoNendo. When that value is on or
    ''' after the fixed cutoff date, header cells (0,10) and (1,14) get the alternative wording;
    ''' otherwise the designer text stays.
    ''' </summary>
    Private Sub frmHtsNofushoDofukenKakuteiInput_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            '2019/10/01前後の文字列差し替え
            If DateValue("2019/10/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                shtNofusho(0, 10).Text = "法人事業税  ・特別法人事業税"
                shtNofusho(1, 14).Text = "特別法人事業税"
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the prefecture sheet's top row equal to the totals sheet's, and keeps its column.
    ''' </summary>
    Private Sub shtNofushoGokei_Scroll(sender As Object, e As System.EventArgs) Handles shtNofushoGokei.Scroll

        Try
            ' shtNofusho_Scroll copies the row in the other direction, so vertical scrolling of
            ' either sheet keeps the two sheets' rows together.
            shtNofusho.TopLeft = New Position(shtNofusho.TopLeft.Column, shtNofushoGokei.TopLeft.Row)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Runs when the active cell changes within the sheet. It opens the bank guide on a row-23 code
    ''' cell, unwraps the two long text rows for editing, and enables F5 only over an overridable
    ''' row.
    ''' </summary>
    Private Sub shtNofusho_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtNofusho.EnteredCell

        Try

            ' Record columns objColPos = 2i + 3 are odd, so an odd column on row 23 is a code
            ' cell. The even name column beside it gets no guide.
            If shtNofusho.ActivePosition.Row = 23 Then
                If shtNofusho.ActivePosition.Column Mod 2 = 1 Then
                    ShowNofuBankNameGuide()
                End If
            End If

            If shtNofusho.ActivePosition.Row = 22 OrElse shtNofusho.ActivePosition.Row = 26 Then
                ' Rows 22 and 26 are displayed wrapped by strCrLfEdit. While editing, the break is
                ' removed and MaxLength drops from 42 to 40, the two characters of vbCrLf, so the
                ' limit on the text itself stays at 40 either way.
                shtNofusho.ActiveCell.Text = strNoCrLfEdit(shtNofusho.ActiveCell.Text)

                Dim CurrentEditor As New GrapeCity.Win.ElTabelle.Editors.TextEditor

                CurrentEditor = CType(shtNofusho.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                CurrentEditor.MaxLength = 40

                shtNofusho.ActiveCell.Editor = CurrentEditor
            End If

            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            ' The rows listed are exactly the StrNofusho rows that have a Kbn flag: 5, 6, 7, 10,
            ' 11, 12, 13 and 14. The F5 handler toggles the write-only flag that stands for that
            ' Kbn.
            If (shtNofusho.ActivePosition.Row = 6 OrElse shtNofusho.ActivePosition.Row = 7 OrElse shtNofusho.ActivePosition.Row = 10 OrElse shtNofusho.ActivePosition.Row = 11 OrElse shtNofusho.ActivePosition.Row = 12 OrElse shtNofusho.ActivePosition.Row = 14 OrElse shtNofusho.ActivePosition.Row = 13 OrElse shtNofusho.ActivePosition.Row = 5) Then
                uclBaseFunction.F5Enabled = True
                uclBaseFunction.F5KeyText = "上書切替"
            Else
                uclBaseFunction.F5Enabled = False
                uclBaseFunction.F5KeyText = ""
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a new list from TblHtsCmmKomonsakiBank each time the guide opens and points the guide
    ''' at the active cell. The chosen row is handled later, in NofuBankNameGuide_GuideClose.
    ''' </summary>
    Private Sub ShowNofuBankNameGuide()

        ' Captured for the guide's placement only. NofuBankNameGuide_GuideClose reads
        ' ActivePosition again rather than using this value.
        Dim objCurrentPosition As Position = shtNofusho.ActivePosition
        Dim guideResult As GuideResultData = New GuideResultData

        guideResult.GuideView = CreateKomosakiBankGuideDataSet(TblHtsCmmKomonsakiBank)

        NofuBankNameGuide.TargetWorkSheet = shtNofusho
        NofuBankNameGuide.TargetWorkSheetPosition = objCurrentPosition
        guiNofuBankNameObserver.ShowGuide(guideResult)

    End Sub

    ''' <summary>
    ''' Title for NofuBankNameGuide, assigned in PageAfterSelect.
    ''' </summary>
    Public Function GetKomosakiBankGuideTitle() As String

        GetKomosakiBankGuideTitle = "金融機関名／支店名ガイド"

    End Function

    ''' <summary>
    ''' Guide codes are positions in BankID-ascending order, not BankIDs. For example, banks with
    ''' BankID 7, 3 and 12 become code 1 (BankID 3), 2 (BankID 7) and 3 (BankID 12).
    ''' NofuBankNameGuide_GuideClose turns a code back into a row with the same Select, so both
    ''' places must sort the same rows the same way.
    ''' </summary>
    Public Function CreateKomosakiBankGuideDataSet(ByVal KomosakiBankData As CmmKomonsakiBankData) As DataSet

        Dim komosakiBankRow() As DataRow
        Dim guideDs As New DataSet
        Dim guideDt As New DataTable("KomosakiBank")

        ' An empty filter returns every row. If there are no bank rows, the guide table is empty
        ' and there is nothing to pick.
        komosakiBankRow = KomosakiBankData.M_CmmKomonsakiBank.Select("", "BankID ASC")

        '列を作成
        guideDt.Columns.Add(New DataColumn("NarrowCode", GetType(String)))
        guideDt.Columns.Add(New DataColumn("NarrowName", GetType(String)))
        guideDt.Columns.Add(New DataColumn("Code", GetType(Integer)))
        guideDt.Columns.Add(New DataColumn("Name", GetType(String)))

        ' Each new row is filled through index i, which matches the row just added because guideDt
        ' starts empty.
        For i As Integer = 0 To komosakiBankRow.Length - 1
            guideDt.Rows.Add(guideDt.NewRow)
            guideDt.Rows(i)("NarrowCode") = ""
            guideDt.Rows(i)("NarrowName") = ""
            guideDt.Rows(i)("Code") = i + 1
            guideDt.Rows(i)("Name") = komosakiBankRow(i)("BankName")
        Next

        guideDs.Tables.Add(guideDt)

        Return guideDs
    End Function

    ''' <summary>
    ''' Runs when the bank guide closes. The code cell is emptied; a chosen name fills the name cell
    ''' to the right and the branch cell below; then focus moves as the observer directs.
    ''' </summary>
    Private Sub NofuBankNameGuide_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles NofuBankNameGuide.GuideClose

        Try

            ' The code cell's position is kept first, because every focus move below is relative
            ' to it.
            Dim beforePosition As Position = shtNofusho.ActivePosition

            ' The code cell is cleared both by the key action and by setting Value to Nothing, so
            ' no code stays in it. The name and branch text are the only record of the choice.
            shtNofusho.KeyAction(KeyAction.CellClear)
            shtNofusho(beforePosition.Column, beforePosition.Row).Value = Nothing

            ' GetGuideCloseInfo combines the selection and the OK flag into whether a name was
            ' chosen and where focus should go.
            Dim Info As HtsGuideObserver.GuideResult = guiNofuBankNameObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            ' Without a chosen name, the code cell stays empty and the name and branch cells keep
            ' what they had.
            If Info.NameSelected Then

                Dim aryRowBank() As DataRow
                aryRowBank = TblHtsCmmKomonsakiBank.M_CmmKomonsakiBank.Select("", "BankID ASC")

                ' Codes are 1-based, so Code 2 reads aryRowBank(1), the second bank in BankID
                ' order. A code beyond the array's end throws, and the Catch below reports it.
                shtNofusho(beforePosition.Column + 1, beforePosition.Row).Text = aryRowBank(CInt(SelectData.Code) - 1)("BankName").ToString()        '銀行名
                ' One row below the code cell is row 24, NofuShitenName, in the same odd column.
                shtNofusho(beforePosition.Column, beforePosition.Row + 1).Text = aryRowBank(CInt(SelectData.Code) - 1)("ShitenName").ToString()    '支店名
            End If

            Select Case Info.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' One row above the code cell is row 22, KazeiJimusho.
                    shtNofusho.ActivePosition = New Position(beforePosition.Column, beforePosition.Row - 1)
                Case HtsGuideObserver.FocusMethod.NameControl
                    ' The column to the right is the bank name cell on row 23.
                    shtNofusho.ActivePosition = New Position(beforePosition.Column + 1, beforePosition.Row)
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' After a selection with a name, focus skips the branch cell and lands on row
                    ' 25, the zip code. With no name, focus goes to the name cell so the name can
                    ' be typed.
                    If SelectData.Name <> "" Then
                        shtNofusho.ActivePosition = New Position(beforePosition.Column, beforePosition.Row + 2)
                        Return
                    End If
                    If SelectData.Name = "" Then
                        shtNofusho.ActivePosition = New Position(beforePosition.Column + 1, beforePosition.Row)
                    End If
                ' A mouse click leaves focus wherever the click put it.
                Case HtsGuideObserver.FocusMethod.MouseClick
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Appends InsertCount column pairs copied from columns 3–4 and then evens out the widths. It
    ''' deletes column 5 first, so the sheet must have one. For example, with 4 records from 6
    ''' columns: the delete leaves 5, and three passes add 6, giving 11 = 3 + 2 × 4.
    ''' </summary>
    Private Sub AddRecord(ByVal InsertCount As Integer)

        ' Repainting is suspended for the column work and switched back on at the end of the
        ' method.
        shtNofusho.Redraw = False

        shtNofusho.Controller.DeleteColumn(5, 1)

        For i As Integer = 1 To InsertCount

            ' The range and target are taken before the two AddColumn calls, so the target is the
            ' first of the new columns. With 5 columns, the target is column 5 and the copy fills
            ' columns 5–6.
            Dim objRange As Range = New Range(3, 0, 4, shtNofusho.MaxRows - 1)
            Dim objInsertGyoPos As Position = New Position(shtNofusho.MaxColumns, 0)

            shtNofusho.Controller.AddColumn(1, 3)
            shtNofusho.Controller.AddColumn(1, 4)

            shtNofusho.Copy(objRange, objInsertGyoPos, DataTransferMode.All)

            ' Column settings of 3 and 4 are then applied to the last two columns, Count − 2 and
            ' Count − 1, which are the pair just added.
            shtNofusho.Controller.CopyColumn(3, shtNofusho.Columns.Count - 2)
            shtNofusho.Controller.CopyColumn(4, shtNofusho.Columns.Count - 1)

        Next

        ' Odd columns from 5 on are record value columns and take column 3's width. Even columns
        ' from 6 take column 4's width.
        For i As Integer = 5 To shtNofusho.MaxColumns - 1 Step 2
            shtNofusho.Columns(i).Width = shtNofusho.Columns(3).Width
        Next

        For i As Integer = 6 To shtNofusho.MaxColumns Step 2
            shtNofusho.Columns(i).Width = shtNofusho.Columns(4).Width
        Next

        shtNofusho.Redraw = True


    End Sub

    ''' <summary>
    ''' Writes each record into its column pair and the first M_HtsChihoBasicInfo row into the
    ''' totals sheet. For each overridable amount, a null Kbn is first stored as False in the data
    ''' row, the value is written, and the cell's write-only flag is set from Kbn; SetSheetToData
    ''' later uses that flag to decide whether to keep the typed value. It is called on first load
    ''' and at the end of each HtsNofushoDofukenCalc.
    ''' </summary>
    Private Sub SetDataToSheet()

        shtNofusho.Redraw = False

        For i As Integer = 0 To GetRecordCount() - 1

            ' Record 0 goes to column 3, record 1 to column 5, record 2 to column 7. The even
            ' column objColPos + 1 holds the bank name on row 23.
            Dim objColPos As Integer = (i + 2) * 2 - 1

            shtNofusho(objColPos, StrNofusho.TodofukenName).Value = GetC06StringValue(i, "TodofukenName")
            shtNofusho(objColPos, StrNofusho.NofuTodofukenCode).Value = GetC06StringValue(i, "NofuTodofukenCode")
            shtNofusho(objColPos, StrNofusho.NofuKozaNumber).Value = GetC06StringValue(i, "NofuKozaNumber")
            shtNofusho(objColPos, StrNofusho.NofuKanyusha).Value = GetC06StringValue(i, "NofuKanyusha")
            shtNofusho(objColPos, StrNofusho.NofuShoriJiko).Value = GetC06StringValue(i, "NofuShoriJiko")

            Dim objPos As Position = New Position(objColPos, StrNofusho.NofuKanriNumber)


            ' The result-cell mark is set only if missing, so redraws after each recalculation
            ' leave it as it is.
            If Not shtNofusho.Controller.IsResultCell(objPos) Then shtNofusho.Controller.SetResultCell(objPos, True)
            ' Kbn False shows HojinNumber in an editable cell. Kbn True shows the stored
            ' NofuKanriNumber and marks the cell write-only.
            If Not GetC06BooleanValue(i, "NofuKanriNumberKbn") Then
                shtNofusho(objPos.Column, objPos.Row).Value = GetC06StringValue(i, "HojinNumber")
                shtNofusho.Controller.SetCellWriteOnly(objPos, False)
            Else
                shtNofusho(objPos.Column, objPos.Row).Value = GetC06StringValue(i, "NofuKanriNumber")
                shtNofusho.Controller.SetCellWriteOnly(objPos, True)
            End If

            objPos = New Position(objColPos, StrNofusho.NofuHojinZeiwariGaku)

            ' A null Kbn is written back to the data row as False, so from then on that amount
            ' counts as calculated rather than overridden.
            If IsDBNull(GetC06ObjectValue(i, "NofudofuHojinzeiKbn")) Then
                SetC06Value(i, "NofudofuHojinzeiKbn", False)
            End If

            If Not shtNofusho.Controller.IsResultCell(objPos) Then shtNofusho.Controller.SetResultCell(objPos, True)
            ' Record amounts go through CutDecimal with limits of eleven nines either way, while
            ' the totals on shtNofushoGokei use thirteen nines.
            shtNofusho(objPos.Column, objPos.Row).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofudofuHojinzei"), 99999999999D, -99999999999D)
            If Not GetC06BooleanValue(i, "NofudofuHojinzeiKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(objPos, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(objPos, True)
            End If

            objPos = New Position(objColPos, StrNofusho.NofudofuKintowari)

            If IsDBNull(GetC06ObjectValue(i, "NofudofuKintowariKbn")) Then
                SetC06Value(i, "NofudofuKintowariKbn", False)
            End If

            If Not shtNofusho.Controller.IsResultCell(objPos) Then shtNofusho.Controller.SetResultCell(objPos, True)
            shtNofusho(objPos.Column, objPos.Row).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofudofuKintowari"), 99999999999D, -99999999999D)
            If Not GetC06BooleanValue(i, "NofudofuKintowariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(objPos, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(objPos, True)
            End If

            ' Rows 8 and 9 have no Kbn flag and are written straight from the data row.
            shtNofusho(objColPos, StrNofusho.NofudofuEntaikin).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofudofuEntaikin"), 99999999999D, -99999999999D)
            shtNofusho(objColPos, StrNofusho.NofudofuTotal).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofudofuTotal"), 99999999999D, -99999999999D)

            ' A null NofuShinkokuKbn in the first basic-info row is replaced by an empty string.
            ' This runs once per record but changes the row only on the first pass.
            If IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn) Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn = ""
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoShotokuwari)

            If IsDBNull(GetC06ObjectValue(i, "NofuJigyoShotokuwariKbn")) Then
                SetC06Value(i, "NofuJigyoShotokuwariKbn", False)
            End If

            If Not shtNofusho.Controller.IsResultCell(objPos) Then shtNofusho.Controller.SetResultCell(objPos, True)
            shtNofusho(objPos.Column, objPos.Row).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoShotokuwari"), 99999999999D, -99999999999D)
            If Not GetC06BooleanValue(i, "NofuJigyoShotokuwariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(objPos, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(objPos, True)
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoFukakatiwari)

            If IsDBNull(GetC06ObjectValue(i, "NofuJigyoFukakatiwariKbn")) Then
                SetC06Value(i, "NofuJigyoFukakatiwariKbn", False)
            End If

            If Not shtNofusho.Controller.IsResultCell(objPos) Then shtNofusho.Controller.SetResultCell(objPos, True)
            shtNofusho(objColPos, StrNofusho.NofuJigyoFukakatiwari).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoFukakatiwari"), 99999999999D, -99999999999D)
            If Not GetC06BooleanValue(i, "NofuJigyoFukakatiwariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(objPos, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(objPos, True)
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoShihonwari)

            If IsDBNull(GetC06ObjectValue(i, "NofuJigyoShihonwariKbn")) Then
                SetC06Value(i, "NofuJigyoShihonwariKbn", False)
            End If

            If Not shtNofusho.Controller.IsResultCell(objPos) Then shtNofusho.Controller.SetResultCell(objPos, True)
            shtNofusho(objColPos, StrNofusho.NofuJigyoShihonwari).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoShihonwari"), 99999999999D, -99999999999D)
            If Not GetC06BooleanValue(i, "NofuJigyoShihonwariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(objPos, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(objPos, True)
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoShunyuwari)

            If IsDBNull(GetC06ObjectValue(i, "NofuJigyoShunyuwariKbn")) Then
                SetC06Value(i, "NofuJigyoShunyuwariKbn", False)
            End If

            If Not shtNofusho.Controller.IsResultCell(objPos) Then shtNofusho.Controller.SetResultCell(objPos, True)
            shtNofusho(objPos.Column, objPos.Row).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoShunyuwari"), 99999999999D, -99999999999D)
            If Not GetC06BooleanValue(i, "NofuJigyoShunyuwariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(objPos, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(objPos, True)
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoChihohojintokubetsu)

            If IsDBNull(GetC06ObjectValue(i, "NofuJigyoChihohojintokubetsuKbn")) Then
                SetC06Value(i, "NofuJigyoChihohojintokubetsuKbn", False)
            End If

            If Not shtNofusho.Controller.IsResultCell(objPos) Then shtNofusho.Controller.SetResultCell(objPos, True)
            shtNofusho(objPos.Column, objPos.Row).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoChihohojintokubetsu"), 99999999999D, -99999999999D)
            If Not GetC06BooleanValue(i, "NofuJigyoChihohojintokubetsuKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(objPos, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(objPos, True)
            End If

            ' Rows 15 to 21 are written with no Kbn handling. SetSheetToData reads rows 15 to 19
            ' back but not rows 20 and 21.
            shtNofusho(objColPos, StrNofusho.NofuJigyoChihohojintokubetsuTotal).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoChihohojintokubetsuTotal"), 99999999999D, -99999999999D)
            shtNofusho(objColPos, StrNofusho.NofuJigyoEntaikin).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoEntaikin"), 99999999999D, -99999999999D)
            shtNofusho(objColPos, StrNofusho.NofuJigyoKashoshinkokuKasan).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoKashoshinkokuKasan"), 99999999999D, -99999999999D)
            shtNofusho(objColPos, StrNofusho.NofuJigyoFushinkokuKasan).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoFushinkokuKasan"), 99999999999D, -99999999999D)
            shtNofusho(objColPos, StrNofusho.NofuJigyoJukasan).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoJukasan"), 99999999999D, -99999999999D)
            shtNofusho(objColPos, StrNofusho.NofuJigyoTotal).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "NofuJigyoTotal"), 99999999999D, -99999999999D)
            shtNofusho(objColPos, StrNofusho.Total).Value = DecimalUtil.CutDecimal(GetC06DecimalValue(i, "Total"), 99999999999D, -99999999999D)

            ' The editor limit is set to 42 before the wrapped text is loaded, leaving room for
            ' the vbCrLf that strCrLfEdit may insert.
            Dim CurrentEditor As New GrapeCity.Win.ElTabelle.Editors.TextEditor
            CurrentEditor = CType(shtNofusho(objColPos, StrNofusho.KazeiJimusho).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
            CurrentEditor.MaxLength = 42
            shtNofusho(objColPos, StrNofusho.KazeiJimusho).Editor = CurrentEditor

            ' Wrapped at 20 Shift_JIS bytes for display. SetSheetToData strips the break again
            ' before saving.
            shtNofusho(objColPos, StrNofusho.KazeiJimusho).Value = strCrLfEdit(GetC06StringValue(i, "KazeiJimusho"), 20)
            ' The guide code cell is reset to 0 on every redraw, and the stored bank name goes
            ' into the even column beside it.
            shtNofusho(objColPos, StrNofusho.NofuBankName).Value = 0
            shtNofusho(objColPos + 1, 23).Value = GetC06StringValue(i, "NofuBankName")
            shtNofusho(objColPos, StrNofusho.NofuShitenName).Value = GetC06StringValue(i, "NofuShitenName")

            ' A null zip code is shown blank. A value longer than three characters loses its
            ' fourth character, then leading or trailing '_' and then '-' are trimmed: "123-4567"
            ' becomes "1234567", and "123-____" becomes "123". Values of three characters or fewer
            ' are shown unchanged.
            If IsDBNull(GetC06ObjectValue(i, "NofuTorimatomeZipCode")) Then
                shtNofusho(objColPos, StrNofusho.NofuTorimatomeZipCode).Value = ""
            ElseIf GetC06StringValue(i, "NofuTorimatomeZipCode").Length > 3 Then
                shtNofusho(objColPos, StrNofusho.NofuTorimatomeZipCode).Value = GetC06StringValue(i, "NofuTorimatomeZipCode").Remove(3, 1).Trim("_"c).Trim("-"c)
            Else
                shtNofusho(objColPos, StrNofusho.NofuTorimatomeZipCode).Value = GetC06StringValue(i, "NofuTorimatomeZipCode")
            End If

            CurrentEditor = CType(shtNofusho(objColPos, StrNofusho.NofuTorimatome).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
            CurrentEditor.MaxLength = 42
            shtNofusho(objColPos, StrNofusho.NofuTorimatome).Editor = CurrentEditor

            shtNofusho(objColPos, StrNofusho.NofuTorimatome).Value = strCrLfEdit(GetC06StringValue(i, "NofuTorimatome"), 20)

        Next

        ' The totals are filled only when a chiho row exists. Otherwise the totals sheet keeps
        ' whatever it showed before.
        If TblHtsChihoBasicInfo.M_HtsChihoBasicInfo.Count > 0 Then

            Dim rowHtsChihoBasicInfo As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = TblHtsChihoBasicInfo.M_HtsChihoBasicInfo(0)

            ' Column c here matches StrNofusho row c on shtNofusho: column 6 is NofudofuHojinzei
            ' and column 21 is NofuJigyoSumTotal. The limits are thirteen nines.
            shtNofushoGokei(0, 6).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofudofuHojinzei, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 7).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofudofuKintowari, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 8).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofudofuEntaikin, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 9).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofudofuTotal, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 10).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoShotokuwari, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 11).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoFukakatiwari, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 12).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoShihonwari, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 13).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoShunyuwari, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 14).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoChihohojintokubetsu, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 15).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoChihohojintokubetsuTotal, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 16).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoEntaikin, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 17).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoKashoshinkokuKasan, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 18).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoFushinkokuKasan, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 19).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoJukasan, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 20).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoTotal, 9999999999999D, -9999999999999D)
            shtNofushoGokei(0, 21).Value = DecimalUtil.CutDecimal(rowHtsChihoBasicInfo.NofuJigyoSumTotal, 9999999999999D, -9999999999999D)

        End If

        shtNofusho.Redraw = True

    End Sub

    ''' <summary>
    ''' The reverse of SetDataToSheet: reads each record's column and stores text and amounts in the
    ''' active record table through SetC06Value. For overridable rows the write-only flag sets Kbn,
    ''' and the cell value is stored only when the flag is True, so calculated amounts are never
    ''' written back from the sheet. The calculated totals on rows 9, 20 and 21 are not read.
    ''' </summary>
    Private Sub SetSheetToData()

        Dim RecordCount As Integer = GetRecordCount()

        ' No records means there are no record columns to read.
        If RecordCount = 0 Then Exit Sub

        For i As Integer = 0 To RecordCount - 1

            Dim objColPos As Integer = (i + 2) * 2 - 1
            Dim objPos As Position

            ' An empty name or code is stored as DBNull, while the next three text fields are
            ' stored as text even when empty.
            If shtNofusho(objColPos, StrNofusho.TodofukenName).Text.Equals("") Then
                SetC06Value(i, "TodofukenName", DBNull.Value)
            Else
                SetC06Value(i, "TodofukenName", shtNofusho(objColPos, StrNofusho.TodofukenName).Text)
            End If

            If shtNofusho(objColPos, StrNofusho.NofuTodofukenCode).Text.Equals("") Then
                SetC06Value(i, "NofuTodofukenCode", DBNull.Value)
            Else
                SetC06Value(i, "NofuTodofukenCode", shtNofusho(objColPos, StrNofusho.NofuTodofukenCode).Text)
            End If

            SetC06Value(i, "NofuKozaNumber", shtNofusho(objColPos, StrNofusho.NofuKozaNumber).Text)
            SetC06Value(i, "NofuKanyusha", shtNofusho(objColPos, StrNofusho.NofuKanyusha).Text)
            SetC06Value(i, "NofuShoriJiko", shtNofusho(objColPos, StrNofusho.NofuShoriJiko).Text)

            objPos = New Position(objColPos, StrNofusho.NofuKanriNumber)

            ' A cell that is not write-only is a calculated one. Only Kbn False is stored, and
            ' NofuKanriNumber is left as it was.
            If Not shtNofusho.Controller.IsCellWriteOnly(objPos) Then

                SetC06Value(i, "NofuKanriNumberKbn", False)
            Else
                SetC06Value(i, "NofuKanriNumberKbn", True)
                ' Saved only in the write-only state. In the other state the cell shows
                ' HojinNumber, so saving it here would overwrite NofuKanriNumber with that number.
                SetC06Value(i, "NofuKanriNumber", NullReplace.NStr(shtNofusho(objColPos, StrNofusho.NofuKanriNumber).Value))
            End If

            objPos = New Position(objColPos, StrNofusho.NofuHojinZeiwariGaku)

            If Not shtNofusho.Controller.IsCellWriteOnly(objPos) Then

                SetC06Value(i, "NofudofuHojinzeiKbn", False)
            Else
                SetC06Value(i, "NofudofuHojinzeiKbn", True)

                ' An empty amount cell is stored as DBNull and a filled one goes through CDec. The
                ' same pattern repeats for each amount row below.
                If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuHojinZeiwariGaku).Value) Then
                    SetC06Value(i, "NofudofuHojinzei", DBNull.Value)
                Else
                    SetC06Value(i, "NofudofuHojinzei", CDec(shtNofusho(objColPos, StrNofusho.NofuHojinZeiwariGaku).Value))
                End If
            End If

            objPos = New Position(objColPos, StrNofusho.NofudofuKintowari)

            If Not shtNofusho.Controller.IsCellWriteOnly(objPos) Then

                SetC06Value(i, "NofudofuKintowariKbn", False)
            Else
                SetC06Value(i, "NofudofuKintowariKbn", True)

                If IsDBNull(shtNofusho(objColPos, StrNofusho.NofudofuKintowari).Value) Then
                    SetC06Value(i, "NofudofuKintowari", DBNull.Value)
                Else
                    SetC06Value(i, "NofudofuKintowari", CDec(shtNofusho(objColPos, StrNofusho.NofudofuKintowari).Value))
                End If
            End If

            ' Row 8 has no Kbn flag and is saved unconditionally.
            If IsDBNull(shtNofusho(objColPos, StrNofusho.NofudofuEntaikin).Value) Then
                SetC06Value(i, "NofudofuEntaikin", DBNull.Value)
            Else
                SetC06Value(i, "NofudofuEntaikin", CDec(shtNofusho(objColPos, StrNofusho.NofudofuEntaikin).Value))
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoShotokuwari)

            If Not shtNofusho.Controller.IsCellWriteOnly(objPos) Then

                SetC06Value(i, "NofuJigyoShotokuwariKbn", False)
            Else
                SetC06Value(i, "NofuJigyoShotokuwariKbn", True)

                If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoShotokuwari).Value) Then
                    SetC06Value(i, "NofuJigyoShotokuwari", DBNull.Value)
                Else
                    SetC06Value(i, "NofuJigyoShotokuwari", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoShotokuwari).Value))
                End If
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoFukakatiwari)

            If Not shtNofusho.Controller.IsCellWriteOnly(objPos) Then

                SetC06Value(i, "NofuJigyoFukakatiwariKbn", False)
            Else
                SetC06Value(i, "NofuJigyoFukakatiwariKbn", True)

                If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoFukakatiwari).Value) Then
                    SetC06Value(i, "NofuJigyoFukakatiwari", DBNull.Value)
                Else
                    SetC06Value(i, "NofuJigyoFukakatiwari", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoFukakatiwari).Value))
                End If
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoShihonwari)

            If Not shtNofusho.Controller.IsCellWriteOnly(objPos) Then

                SetC06Value(i, "NofuJigyoShihonwariKbn", False)
            Else
                SetC06Value(i, "NofuJigyoShihonwariKbn", True)

                If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoShihonwari).Value) Then
                    SetC06Value(i, "NofuJigyoShihonwari", DBNull.Value)
                Else
                    SetC06Value(i, "NofuJigyoShihonwari", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoShihonwari).Value))
                End If
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoShunyuwari)

            If Not shtNofusho.Controller.IsCellWriteOnly(objPos) Then

                SetC06Value(i, "NofuJigyoShunyuwariKbn", False)
            Else
                SetC06Value(i, "NofuJigyoShunyuwariKbn", True)

                If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoShunyuwari).Value) Then
                    SetC06Value(i, "NofuJigyoShunyuwari", DBNull.Value)
                Else
                    SetC06Value(i, "NofuJigyoShunyuwari", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoShunyuwari).Value))
                End If
            End If

            objPos = New Position(objColPos, StrNofusho.NofuJigyoChihohojintokubetsu)

            If Not shtNofusho.Controller.IsCellWriteOnly(objPos) Then

                SetC06Value(i, "NofuJigyoChihohojintokubetsuKbn", False)
            Else
                SetC06Value(i, "NofuJigyoChihohojintokubetsuKbn", True)

                If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoChihohojintokubetsu).Value) Then
                    SetC06Value(i, "NofuJigyoChihohojintokubetsu", DBNull.Value)
                Else
                    SetC06Value(i, "NofuJigyoChihohojintokubetsu", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoChihohojintokubetsu).Value))
                End If
            End If

            ' Rows 15 to 19 are saved unconditionally, although row 15 is skipped by keyboard
            ' navigation.
            If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoChihohojintokubetsuTotal).Value) Then
                SetC06Value(i, "NofuJigyoChihohojintokubetsuTotal", DBNull.Value)
            Else
                SetC06Value(i, "NofuJigyoChihohojintokubetsuTotal", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoChihohojintokubetsuTotal).Value))
            End If

            If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoEntaikin).Value) Then
                SetC06Value(i, "NofuJigyoEntaikin", DBNull.Value)
            Else
                SetC06Value(i, "NofuJigyoEntaikin", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoEntaikin).Value))
            End If

            If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoKashoshinkokuKasan).Value) Then
                SetC06Value(i, "NofuJigyoKashoshinkokuKasan", DBNull.Value)
            Else
                SetC06Value(i, "NofuJigyoKashoshinkokuKasan", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoKashoshinkokuKasan).Value))
            End If

            If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoFushinkokuKasan).Value) Then
                SetC06Value(i, "NofuJigyoFushinkokuKasan", DBNull.Value)
            Else
                SetC06Value(i, "NofuJigyoFushinkokuKasan", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoFushinkokuKasan).Value))
            End If

            If IsDBNull(shtNofusho(objColPos, StrNofusho.NofuJigyoJukasan).Value) Then
                SetC06Value(i, "NofuJigyoJukasan", DBNull.Value)
            Else
                SetC06Value(i, "NofuJigyoJukasan", CDec(shtNofusho(objColPos, StrNofusho.NofuJigyoJukasan).Value))
            End If

            ' Display line breaks are removed before saving, so the stored text carries no vbCrLf
            ' from strCrLfEdit.
            SetC06Value(i, "KazeiJimusho", strNoCrLfEdit(shtNofusho(objColPos, StrNofusho.KazeiJimusho).Text))
            ' The bank name comes from the even column on row 23; the odd code cell is never
            ' saved.
            SetC06Value(i, "NofuBankName", shtNofusho(objColPos + 1, 23).Text)
            SetC06Value(i, "NofuShitenName", shtNofusho(objColPos, StrNofusho.NofuShitenName).Text)
            ' The zip code is saved as the cell's Text, in the form the mask editor displays it.
            SetC06Value(i, "NofuTorimatomeZipCode", shtNofusho(objColPos, StrNofusho.NofuTorimatomeZipCode).Text)
            SetC06Value(i, "NofuTorimatome", strNoCrLfEdit(shtNofusho(objColPos, StrNofusho.NofuTorimatome).Text))
        Next

    End Sub

    ''' <summary>
    ''' Runs before leaving the page. It moves the active cell to the first record's row 1, takes
    ''' focus off the sheet, saves the sheet into the record table and hands the bank and chiho sets
    ''' back to the holder. Errors are shown as a message.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            If GetRecordCount() > 0 Then
                shtNofusho.ActivePosition = New Position(3, 1)
            End If
            ' The active cell was moved to row 1 first, so when the sheet had focus,
            ' shtNofusho_Leave sees row 1. It then neither rewraps nor recalculates and only
            ' resets the function keys.
            btnAffirmation.Focus()
            SetSheetToData()

            ' Only these two sets need handing back. SetC06Value already writes the record rows
            ' into the holder's tables.
            HtsNofushoOutputData.CmmKomonsakiBankData = TblHtsCmmKomonsakiBank
            HtsNofushoOutputData.HtsChihoBasicInfoData = TblHtsChihoBasicInfo
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' Toggles the active cell's write-only flag, which stands for the override Kbn. Turning the
    ''' flag off recalculates at once, so the calculated figure replaces the typed one. Turning it
    ''' on keeps the current figure for the user to edit.
    ''' </summary>
    Private Sub frmHtsNofushoDofukenKakuteiInput_F5KeyDown() Handles MyBase.F5KeyDown

        Try

            Dim wkFlag As Boolean = shtNofusho.Controller.IsCellWriteOnly(shtNofusho.ActivePosition)

            shtNofusho.Controller.SetCellWriteOnly(shtNofusho.ActivePosition, Not wkFlag)

            ' wkFlag is the old state. True means the cell has just become calculated, so
            ' HtsNofushoDofukenCalc saves Kbn False through SetSheetToData and recomputes.
            If wkFlag Then HtsNofushoDofukenCalc()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmHtsNofushoDofukenKakuteiInput_F9KeyDown() Handles MyBase.F9KeyDown

        Try
            ' The same pre-save steps as PageBeforeSelect, so the report is built from the sheet's
            ' current contents.
            If GetRecordCount() > 0 Then
                shtNofusho.ActivePosition = New Position(3, 1)
            End If
            btnAffirmation.Focus()
            SetSheetToData()



            '--データ保持
            Dim HtsReportDataHolder As New HtsReportDataHolder

            ' Ten tables are passed to the report holder by assignment from the shared holder.
            HtsReportDataHolder.HtsC20MeisaiData = HtsNofushoOutputData.HtsC20MeisaiData
            HtsReportDataHolder.HtsJigyoshoInfoData = HtsNofushoOutputData.HtsJigyoshoInfoData
            HtsReportDataHolder.CmmKomonsakiInfoData = HtsNofushoOutputData.CmmKomonsakiInfoData
            HtsReportDataHolder.HtsBasicInfoData = HtsNofushoOutputData.HtsBasicInfoData
            HtsReportDataHolder.HtsC06xData = HtsNofushoOutputData.HtsC06xData
            HtsReportDataHolder.HtsC06Sono2Data = HtsNofushoOutputData.HtsC06Sono2Data
            HtsReportDataHolder.HtsB010CommonData = HtsNofushoOutputData.HtsB010CommonData
            HtsReportDataHolder.HtsC20x03xData = HtsNofushoOutputData.HtsC20x03xData
            HtsReportDataHolder.HtsC20x03xMeisaiData = HtsNofushoOutputData.HtsC20x03xMeisaiData
            HtsReportDataHolder.HtsYoteiDofukenData = HtsNofushoOutputData.HtsYoteiDofukenData

            HtsNofushoOutputData.HtsChihoBasicInfoData = TblHtsChihoBasicInfo

            FormController.Instance.ShowDialog(New frmHtsNofushoDofukenKakuteiOutput, TreeBase, HtsReportDataHolder)

            ' After the modal dialog closes, the prefectural data is fetched again. SetDataToSheet
            ' reads its totals from this reloaded table, and HtsNofushoOutputData is given the same
            ' table, so the recalculation and the sheet use one table.
            Dim objLogicGW As New HtsChihoPrintSetBusinessLogicGW

            ' Only the chiho set is reloaded, using UserContext alone; the record tables and the
            ' bank data are left as they are.
            Dim DataHolder As HtsChihoPrintSetData = objLogicGW.GetData(UserContext)

            TblHtsChihoBasicInfo = DataHolder.HtsChihoBasicInfoData
            HtsNofushoOutputData.HtsChihoBasicInfoData = TblHtsChihoBasicInfo

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces grid navigation. Enter/Tab walk down a record's rows and on to the next record,
    ''' Shift reverses the direction, and past either end focus goes to btnAffirmation. Rows 9, 15,
    ''' 20 and 21 are skipped, and the row-23 code cell is left to the guide. Arrow keys are handled
    ''' only on row 25, the masked zip cell.
    ''' </summary>
    Private Sub shtNofusho_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles shtNofusho.KeyDown
        Try
            Dim objCurrent As Position = shtNofusho.ActivePosition
            Dim objCol = objCurrent.Column
            Dim objRow = objCurrent.Row

            ' With no record columns, Tab just moves to the button and nothing else is handled.
            If (GetRecordCount() = 0) Then
                If e.KeyCode = Keys.Tab Then
                    btnAffirmation.Focus()
                End If
                Return
            End If
            'Enter、Tab
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                If e.Shift = False Then

                    Select Case objRow
                        ' Row 26 is a record's last stop: column 3 row 26 moves to column 5 row 1.
                        ' Row 0 is never reached this way.
                        Case 26
                            objCol += 2
                            objRow = 1
                        ' On the odd code cell the key is left to the guide. From the even name
                        ' cell, focus goes down and left to row 24, the branch name of the same
                        ' record.
                        Case 23
                            If objCol Mod 2 = 1 Then
                                Return
                            Else
                                objCol -= 1
                                objRow = 24
                            End If
                        ' Calculated totals are skipped: 8 → 10 passes row 9, 14 → 16 passes row
                        ' 15, and 19 → 22 passes rows 20 and 21.
                        Case 8
                            objRow = 10
                        Case 14
                            objRow = 16
                        Case 19
                            objRow = 22
                        Case Else
                            objRow = objRow + 1

                    End Select
                Else
                    Select Case objRow
                        ' Going back from row 1 leads to the previous record's row 26, for example
                        ' column 5 → column 3.
                        Case 1
                            objCol = objCol - 2
                            objRow = 26
                        Case 22
                            objRow = 19
                        Case 10
                            objRow = 8
                        Case 16
                            objRow = 14
                        ' From row 24, going back leads to the name cell (even column, row 23),
                        ' passing the code cell. From the name cell, going back leads to the code
                        ' cell on the same row.
                        Case 24
                            objRow = 23
                            objCol = objCol + 1

                        Case 23
                            If objCol Mod 2 = 1 Then
                                Return
                            Else
                                objCol -= 1
                            End If


                        Case Else
                            objRow = objRow - 1

                    End Select

                End If
                ' Marked as handled so the grid does not move the cell a second time after the
                ' move below.
                e.Handled = True

                ' A target column equal to MaxColumns or below 3 lies outside the records. With
                ' two records MaxColumns is 7, so Tab from column 5 row 26 targets 7 and focus
                ' goes to btnAffirmation.
                If shtNofusho.MaxColumns = objCol Or objCol < 3 Then
                    btnAffirmation.Focus()
                    Return
                Else
                    shtNofusho.ActivePosition = New Position(objCol, objRow)
                End If

            End If

            ' Up and Down on the zip row move one row; other rows keep the grid's own arrow
            ' handling.
            If e.KeyCode = Keys.Up And objRow = 25 Then
                objRow = objRow - 1
                e.Handled = True
                shtNofusho.ActivePosition = New Position(objCol, objRow)
            End If
            If e.KeyCode = Keys.Down And objRow = 25 Then
                objRow = objRow + 1
                e.Handled = True
                shtNofusho.ActivePosition = New Position(objCol, objRow)
            End If
            If e.KeyCode = Keys.Left And objRow = 25 Then
                ' A selection in the mask editor is cleared first. With no selection, Left jumps
                ' to the same row of the previous record, except in record 0 at column 3.
                If CType(shtNofusho.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.MaskEditor).SelectionLength <> 0 Then
                    shtNofusho.Controller.SetCellSelectAll(shtNofusho.ActivePosition, False)
                Else
                    If objCol = 3 Then
                        Return
                    Else
                        objCol = objCol - 2
                        e.Handled = True
                        shtNofusho.ActivePosition = New Position(objCol, objRow)
                    End If

                End If
            End If
            If e.KeyCode = Keys.Right And objRow = 25 Then
                ' Right moves on only when the caret is at position 8; elsewhere the key is left
                ' to the editor. In the last record, column MaxColumns − 2, focus stays put.
                If CType(shtNofusho.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.MaskEditor).CursorPosition <> 8 Then
                    Return
                Else
                    If objCol = shtNofusho.MaxColumns - 2 Then
                        Return
                    Else
                        objCol = objCol + 2
                        e.Handled = True
                        shtNofusho.ActivePosition = New Position(objCol, objRow)
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Acts on the row of ActivePosition. Leaving a code cell by mouse notifies the observer, rows
    ''' 22 and 26 get their display wrap back, and leaving any row from 5 to 19 recalculates, so
    ''' each edited amount shows in the totals at once.
    ''' </summary>
    Private Sub shtNofusho_LeaveCell(sender As System.Object, e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtNofusho.LeaveCell

        Try

            If shtNofusho.ActivePosition.Row = 23 And shtNofusho.ActivePosition.Column Mod 2 = 1 Then
                If e.MoveStatus = MoveStatus.MouseClick Then
                    guiNofuBankNameObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                End If
            End If

            If shtNofusho.ActivePosition.Row = 22 OrElse shtNofusho.ActivePosition.Row = 26 Then
                Dim CurrentEditor As New GrapeCity.Win.ElTabelle.Editors.TextEditor

                CurrentEditor = CType(shtNofusho.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                CurrentEditor.MaxLength = 42

                shtNofusho.ActiveCell.Editor = CurrentEditor

                shtNofusho.ActiveCell.Text = strCrLfEdit(shtNofusho.ActiveCell.Text, 20)
            End If

            ' 4 < row < 20 covers rows 5 to 19: every amount row, including the overridable ones
            ' and the totals on rows 9 and 15.
            If shtNofusho.ActivePosition.Row < 20 And 4 < shtNofusho.ActivePosition.Row Then
                HtsNofushoDofukenCalc()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' The same editing setup as shtNofusho_EnteredCell, for focus arriving from another control.
    ''' Here the F5 key is reached through Me.UclBaseFunction instead of FindControl.
    ''' </summary>
    Private Sub shtNofusho_Enter(sender As System.Object, e As System.EventArgs) Handles shtNofusho.Enter
        Try
            If shtNofusho.ActivePosition.Row = 22 OrElse shtNofusho.ActivePosition.Row = 26 Then
                shtNofusho.ActiveCell.Text = strNoCrLfEdit(shtNofusho.ActiveCell.Text)

                Dim CurrentEditor As New GrapeCity.Win.ElTabelle.Editors.TextEditor

                CurrentEditor = CType(shtNofusho.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                CurrentEditor.MaxLength = 40

                shtNofusho.ActiveCell.Editor = CurrentEditor
            End If

            ' The same override rows as in shtNofusho_EnteredCell. Both lists must stay in step
            ' with the Kbn rows that SetDataToSheet flags.
            If (shtNofusho.ActivePosition.Row = 6 OrElse shtNofusho.ActivePosition.Row = 7 OrElse shtNofusho.ActivePosition.Row = 10 OrElse shtNofusho.ActivePosition.Row = 11 OrElse shtNofusho.ActivePosition.Row = 12 OrElse shtNofusho.ActivePosition.Row = 14 OrElse shtNofusho.ActivePosition.Row = 13 OrElse shtNofusho.ActivePosition.Row = 5) Then
                Me.UclBaseFunction.F5Enabled = True
                Me.UclBaseFunction.F5KeyText = "上書切替"
            Else
                Me.UclBaseFunction.F5Enabled = False
                Me.UclBaseFunction.F5KeyText = ""
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' The mirror of shtNofusho_Enter for focus leaving the sheet. It rewraps rows 22 and 26,
    ''' recalculates after rows 5–19, and then restores the page's function keys.
    ''' </summary>
    Private Sub shtNofusho_Leave(sender As Object, e As System.EventArgs) Handles shtNofusho.Leave

        Try
            If shtNofusho.ActivePosition.Row = 22 OrElse shtNofusho.ActivePosition.Row = 26 Then
                Dim CurrentEditor As New GrapeCity.Win.ElTabelle.Editors.TextEditor

                CurrentEditor = CType(shtNofusho.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                CurrentEditor.MaxLength = 42

                shtNofusho.ActiveCell.Editor = CurrentEditor

                shtNofusho.ActiveCell.Text = strCrLfEdit(shtNofusho.ActiveCell.Text, 20)
            End If

            If shtNofusho.ActivePosition.Row < 20 Then
                If 4 < shtNofusho.ActivePosition.Row Then
                    HtsNofushoDofukenCalc()
                End If
            End If

            ' Called on every leave, so F5 is disabled again once focus is elsewhere.
            Call InitFunctionButton()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The full recalculation round trip. The sheet is saved first so typed inputs and overrides
    ''' are included. Every table the calculation needs is merged from the holder into one DataSet,
    ''' the gateway computes, each returned table replaces the rows of the matching holder table,
    ''' and SetDataToSheet redraws. It has no Try of its own, so failures surface in the caller's
    ''' Catch.
    ''' </summary>
    Private Sub HtsNofushoDofukenCalc()

        Dim objLogicGW As HtsNofushoCalcLogicGW = New HtsNofushoCalcLogicGW
        Dim CalcResultData As New DataSet
        Dim HtsC06All As New DataSet

        'シートにある数値はDataタブに書き戻し　その後計算処理へ
        SetSheetToData()

        '計算用にDataSetへ設定
        HtsC06All.Clear()
        CalcResultData.Clear()

        ' Merge copies rows into HtsC06All, which is created new on each call. The holder changes
        ' only through the copy-back below.
        HtsC06All.Merge(HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)
        HtsC06All.Merge(HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo)
        HtsC06All.Merge(HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku)
        HtsC06All.Merge(HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation)
        HtsC06All.Merge(HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki)
        HtsC06All.Merge(HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)
        HtsC06All.Merge(HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)

        ' Both record tables, M_HtsC06 and M_HtsC06Sono2, are passed whichever form is in use.
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06xData.M_HtsC06)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2)

        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC10xData.M_HtsC10)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken)
        HtsC06All.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2)
        HtsC06All.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02)
        HtsC06All.Merge(HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai)
        HtsC06All.Merge(HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho)
        HtsC06All.Merge(HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03)

        ' The rate tables are merged last and are not copied back after the calculation.
        HtsC06All.Merge(HtsNofushoOutputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin)
        HtsC06All.Merge(HtsNofushoOutputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto)
        HtsC06All.Merge(HtsNofushoOutputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin)
        HtsC06All.Merge(HtsNofushoOutputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto)
        HtsC06All.Merge(HtsNofushoOutputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto)
        HtsC06All.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai)
        HtsC06All.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei)


        ' Only "0" selects NofushoDofukenCalc, and any other value selects the Sono2 calculation.
        ' GetRecordCount and the C06 helpers switch to M_HtsC06Sono2 only for "1".
        If TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            CalcResultData = objLogicGW.NofushoDofukenCalc(UserContext, HtsC06All)
        Else
            CalcResultData = objLogicGW.NofushoDofukenCalcSono2(UserContext, HtsC06All)
        End If


        ' Each block clears a holder table and refills it from the result table of the same name,
        ' copying ItemArray into a new typed row, so the two must share column order. If the
        ' result lacks a named table, Tables returns Nothing and the loop throws. After this
        ' block, TblHtsBasicInfo's row 0 is the result's first basic-info row.
        HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsBasicInfo").Rows.Count - 1
            Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsBasicInfo").Rows(i), HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
            HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsInyoKamoku").Rows.Count - 1
            Dim row As HtsInyoKamokuData.M_HtsInyoKamokuRow = HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsInyoKamoku").Rows(i), HtsInyoKamokuData.M_HtsInyoKamokuRow).ItemArray
            HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsBeppyoRelation").Rows.Count - 1
            Dim row As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsBeppyoRelation").Rows(i), HtsBeppyoRelationData.M_HtsBeppyoRelationRow).ItemArray
            HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsBeppyoAutoTenki").Rows.Count - 1
            Dim row As HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow = HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsBeppyoAutoTenki").Rows(i), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow).ItemArray
            HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            Dim row As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsJigyoshoInfo").Rows(i), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow).ItemArray
            HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(row)
        Next

        ' Refills the chiho rows that SetDataToSheet reads for the totals sheet.
        HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
            Dim row As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsChihoBasicInfo").Rows(i), HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
            HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(row)
        Next

        ' The record table is refilled in place. Its row order decides the column each record
        ' shows in, since record i goes to column 2i + 3.
        HtsNofushoOutputData.HtsC06xData.M_HtsC06.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06").Rows.Count - 1
            Dim row As HtsC06Data.M_HtsC06Row = HtsNofushoOutputData.HtsC06xData.M_HtsC06.NewM_HtsC06Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06").Rows(i), HtsC06Data.M_HtsC06Row).ItemArray
            HtsNofushoOutputData.HtsC06xData.M_HtsC06.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06Sono2").Rows.Count - 1
            Dim row As HtsC06Sono2Data.M_HtsC06Sono2Row = HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.NewM_HtsC06Sono2Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06Sono2").Rows(i), HtsC06Sono2Data.M_HtsC06Sono2Row).ItemArray
            HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x02x05").Rows.Count - 1
            Dim row As HtsC06x02x05Data.M_HtsC06x02x05Row = HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x02x05").Rows(i), HtsC06x02x05Data.M_HtsC06x02x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x02x05Meisai").Rows.Count - 1
            Dim row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow = HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x02x05Meisai").Rows(i), HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x04x03").Rows.Count - 1
            Dim row As HtsC06x04x03Data.M_HtsC06x04x03Row = HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.NewM_HtsC06x04x03Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x04x03").Rows(i), HtsC06x04x03Data.M_HtsC06x04x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05").Rows.Count - 1
            Dim row As HtsC06x05Data.M_HtsC06x05Row = HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.NewM_HtsC06x05Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05").Rows(i), HtsC06x05Data.M_HtsC06x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x02").Rows.Count - 1
            Dim row As HtsC06x05x02Data.M_HtsC06x05x02Row = HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.NewM_HtsC06x05x02Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x02").Rows(i), HtsC06x05x02Data.M_HtsC06x05x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x02x02").Rows.Count - 1
            Dim row As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row = HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x02x02").Rows(i), HtsC06x05x02x02Data.M_HtsC06x05x02x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x02x03").Rows.Count - 1
            Dim row As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row = HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x02x03").Rows(i), HtsC06x05x02x03Data.M_HtsC06x05x02x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x02x04").Rows.Count - 1
            Dim row As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row = HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x02x04").Rows(i), HtsC06x05x02x04Data.M_HtsC06x05x02x04Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
            Dim row As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow = HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(i), HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
            Dim row As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow = HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(i), HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x03").Rows.Count - 1
            Dim row As HtsC06x05x03Data.M_HtsC06x05x03Row = HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.NewM_HtsC06x05x03Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x03").Rows(i), HtsC06x05x03Data.M_HtsC06x05x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
            Dim row As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow = HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x03Meisai").Rows(i), HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x03x02").Rows.Count - 1
            Dim row As HtsC06x05x03x02Data.M_HtsC06x05x03x02Row = HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x03x02").Rows(i), HtsC06x05x03x02Data.M_HtsC06x05x03x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
            Dim row As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow = HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(i), HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
            Dim row As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow = HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(i), HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x04").Rows.Count - 1
            Dim row As HtsC06x05x04Data.M_HtsC06x05x04Row = HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.NewM_HtsC06x05x04Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x04").Rows(i), HtsC06x05x04Data.M_HtsC06x05x04Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count - 1
            Dim row As HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow = HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows(i), HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count - 1
            Dim row As HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow = HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x04UketoriMeisai").Rows(i), HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x05").Rows.Count - 1
            Dim row As HtsC06x05x05Data.M_HtsC06x05x05Row = HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.NewM_HtsC06x05x05Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x05").Rows(i), HtsC06x05x05Data.M_HtsC06x05x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count - 1
            Dim row As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow = HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x05UketoriMeisai").Rows(i), HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count - 1
            Dim row As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow = HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows(i), HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Rows.Add(row)
        Next

        ' Here Clear is called on the whole HtsC06x06Data set, which empties every table in it,
        ' before the M_HtsC06x06 rows are copied back. The next two blocks do the same for their
        ' sets.
        HtsNofushoOutputData.HtsC06x06Data.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x06").Rows.Count - 1
            Dim row As HtsC06x06Data.M_HtsC06x06Row = HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.NewM_HtsC06x06Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x06").Rows(i), HtsC06x06Data.M_HtsC06x06Row).ItemArray
            HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count - 1
            Dim row As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow = HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x06ShunyuMeisai").Rows(i), HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x06KojoMeisaiData.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x06KojoMeisai").Rows.Count - 1
            Dim row As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow = HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x06KojoMeisai").Rows(i), HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x09").Rows.Count - 1
            Dim row As HtsC06x09Data.M_HtsC06x09Row = HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.NewM_HtsC06x09Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x09").Rows(i), HtsC06x09Data.M_HtsC06x09Row).ItemArray
            HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x09Meisai").Rows.Count - 1
            Dim row As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow = HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x09Meisai").Rows(i), HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x11").Rows.Count - 1
            Dim row As HtsC06x11Data.M_HtsC06x11Row = HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.NewM_HtsC06x11Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x11").Rows(i), HtsC06x11Data.M_HtsC06x11Row).ItemArray
            HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x11Meisai").Rows.Count - 1
            Dim row As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow = HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.NewM_HtsC06x11MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x11Meisai").Rows(i), HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC06x14").Rows.Count - 1
            Dim row As HtsC06x14Data.M_HtsC06x14Row = HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.NewM_HtsC06x14Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC06x14").Rows(i), HtsC06x14Data.M_HtsC06x14Row).ItemArray
            HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC07x02").Rows.Count - 1
            Dim row As HtsC07x02Data.M_HtsC07x02Row = HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.NewM_HtsC07x02Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC07x02").Rows(i), HtsC07x02Data.M_HtsC07x02Row).ItemArray
            HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC07x02Meisai").Rows.Count - 1
            Dim row As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.NewM_HtsC07x02MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC07x02Meisai").Rows(i), HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
            Dim row As HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow = HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.NewM_HtsC07x02Sono1MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC07x02Sono1Meisai").Rows(i), HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
            Dim row As HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow = HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.NewM_HtsC07x02Sono2MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC07x02Sono2Meisai").Rows(i), HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC07x02x01").Rows.Count - 1
            Dim row As HtsC07x02x01Data.M_HtsC07x02x01Row = HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.NewM_HtsC07x02x01Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC07x02x01").Rows(i), HtsC07x02x01Data.M_HtsC07x02x01Row).ItemArray
            HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC07x02x01Meisai").Rows.Count - 1
            Dim row As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow = HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC07x02x01Meisai").Rows(i), HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC07x02x02").Rows.Count - 1
            Dim row As HtsC07x02x02Data.M_HtsC07x02x02Row = HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.NewM_HtsC07x02x02Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC07x02x02").Rows(i), HtsC07x02x02Data.M_HtsC07x02x02Row).ItemArray
            HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
            Dim row As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow = HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.NewM_HtsC07x02x02MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC07x02x02Meisai").Rows(i), HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC10xData.M_HtsC10.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC10").Rows.Count - 1
            Dim row As HtsC10Data.M_HtsC10Row = HtsNofushoOutputData.HtsC10xData.M_HtsC10.NewM_HtsC10Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC10").Rows(i), HtsC10Data.M_HtsC10Row).ItemArray
            HtsNofushoOutputData.HtsC10xData.M_HtsC10.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC10xSeizo").Rows.Count - 1
            Dim row As HtsC10xSeizoData.M_HtsC10xSeizoRow = HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC10xSeizo").Rows(i), HtsC10xSeizoData.M_HtsC10xSeizoRow).ItemArray
            HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
            Dim row As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow = HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC10xHiSeizo").Rows(i), HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow).ItemArray
            HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC20Meisai").Rows.Count - 1
            Dim row As HtsC20MeisaiData.M_HtsC20MeisaiRow = HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC20Meisai").Rows(i), HtsC20MeisaiData.M_HtsC20MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
            Dim row As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow = HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC20JigyoshoMeisai").Rows(i), HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC22x02").Rows.Count - 1
            Dim row As HtsC22x02Data.M_HtsC22x02Row = HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.NewM_HtsC22x02Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC22x02").Rows(i), HtsC22x02Data.M_HtsC22x02Row).ItemArray
            HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC22x02Meisai").Rows.Count - 1
            Dim row As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow = HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC22x02Meisai").Rows(i), HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsYoteiDofuken").Rows.Count - 1
            Dim row As HtsYoteiDofukenData.M_HtsYoteiDofukenRow = HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsYoteiDofuken").Rows(i), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
            Dim row As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row = HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsYoteiDofukenSono2").Rows(i), HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
            Dim row As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow = HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(i), HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC20x03").Rows.Count - 1
            Dim row As HtsC20x03Data.M_HtsC20x03Row = HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.NewM_HtsC20x03Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC20x03").Rows(i), HtsC20x03Data.M_HtsC20x03Row).ItemArray
            HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC20x03Meisai").Rows.Count - 1
            Dim row As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow = HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC20x03Meisai").Rows(i), HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC20x04Meisai").Rows.Count - 1
            Dim row As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow = HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.NewM_HtsC20x04MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC20x04Meisai").Rows(i), HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC20x04x02").Rows.Count - 1
            Dim row As HtsC20x04x02Data.M_HtsC20x04x02Row = HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.NewM_HtsC20x04x02Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC20x04x02").Rows(i), HtsC20x04x02Data.M_HtsC20x04x02Row).ItemArray
            HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
            Dim row As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow = HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.NewM_HtsC20x04x02MeisaiRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsC20x04x02Meisai").Rows(i), HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsY06x04x03").Rows.Count - 1
            Dim row As HtsY06x04x03Data.M_HtsY06x04x03Row = HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.NewM_HtsY06x04x03Row
            row.ItemArray = CType(CalcResultData.Tables("M_HtsY06x04x03").Rows(i), HtsY06x04x03Data.M_HtsY06x04x03Row).ItemArray
            HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Rows.Add(row)
        Next

        HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Clear()
        For i As Integer = 0 To CalcResultData.Tables("M_HtsIryoHojinKeisansho").Rows.Count - 1
            Dim row As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow = HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.NewM_HtsIryoHojinKeisanshoRow
            row.ItemArray = CType(CalcResultData.Tables("M_HtsIryoHojinKeisansho").Rows(i), HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow).ItemArray
            HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Add(row)
        Next

        ' Redraws the values, Kbn flags and totals from the refilled tables.
        SetDataToSheet()

    End Sub

    ''' <summary>
    ''' Keeps the totals sheet on the same row as the prefecture sheet, at column 0. With no
    ''' records, the first scroll event only sets IsFirstRun, and later events copy the whole
    ''' TopLeft, column included.
    ''' </summary>
    Private Sub shtNofusho_Scroll(sender As Object, e As System.EventArgs) Handles shtNofusho.Scroll

        If GetRecordCount() > 0 Then
            shtNofushoGokei.TopLeft = New Position(0, shtNofusho.TopLeft.Row)
        Else
            If IsFirstRun Then
                shtNofushoGokei.TopLeft = shtNofusho.TopLeft
            Else
                IsFirstRun = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves focus between btnAffirmation and the sheet. Tab from the button goes to the first
    ''' record's row 1, and Shift+Tab or Shift+Enter goes to the last record's bank name cell. With
    ''' no records, default handling applies.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean

        If GetRecordCount() = 0 Then Return MyBase.ProcessDialogKey(keyData)

        ' Applies only while the button has focus; all other keys fall through to MyBase.
        If Me.ActiveControl.Name = btnAffirmation.Name Then
            If keyData = Keys.Tab Then
                ' Column 3 row 1 is the first stop of shtNofusho_KeyDown's forward walk.
                shtNofusho.ActivePosition = New Position(3, 1)
                shtNofusho.Focus()
                Return True

            ElseIf keyData = (Keys.LButton Or Keys.Back Or Keys.Shift) _
                OrElse keyData = (Keys.LButton Or Keys.MButton Or Keys.Back Or Keys.Shift) Then

                ' LButton Or Back is 1 Or 8 = 9, the Tab key code, and LButton Or MButton Or Back
                ' is 1 Or 4 Or 8 = 13, the Enter key code, so the test matches Shift+Tab and
                ' Shift+Enter. MaxColumns − 1 is the last record's even column, which on row 23 is
                ' the bank name cell.
                shtNofusho.ActivePosition = New Position(shtNofusho.MaxColumns - 1, 23)
                shtNofusho.Focus()
                Return True
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function


#Region "Private method"

    ''' <summary>
    ''' Removes any existing vbCrLf, then adds up Shift_JIS byte counts character by character and
    ''' inserts one vbCrLf before the first character that takes the total past maxLen. Only one
    ''' break is made, however long the rest is. For example, with maxLen 20 and twelve full-width
    ''' characters of two bytes each, ten characters reach 20 and the eleventh makes 22, giving ten
    ''' characters, vbCrLf, then two. Text within the limit comes back with only its breaks removed.
    ''' </summary>
    Private Function strCrLfEdit(ByVal str As String, ByVal maxLen As Integer) As String

        str = str.Replace(vbCrLf, "")

        Dim i As Integer
        Dim ByteCount As Integer = 0
        Dim objEncoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        ' Mid and Len are 1-based, so a break found at character i keeps the first i − 1
        ' characters on the first line.
        For i = 1 To Len(str)
            ByteCount += objEncoding.GetBytes(Mid(str, i, 1)).Length
            If ByteCount > maxLen Then
                Return Mid(str, 1, i - 1) & vbCrLf & Mid(str, i, Len(str) - i + 1)
            End If
        Next

        Return str
    End Function

    ''' <summary>
    ''' Removes every vbCrLf, not only one inserted by strCrLfEdit, giving the single-line text that
    ''' is edited and saved.
    ''' </summary>
    Private Function strNoCrLfEdit(ByVal str As String) As String

        Return str.Replace(vbCrLf, "")
    End Function

    ''' <summary>
    ''' Only "1" selects M_HtsC06Sono2, and any other value counts M_HtsC06. Row 0 of M_HtsBasicInfo
    ''' must exist.
    ''' </summary>
    Private Function GetRecordCount() As Integer

        If TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            Return HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Count
        End If

        Return HtsNofushoOutputData.HtsC06xData.M_HtsC06.Count
    End Function

    ''' <summary>
    ''' row is a record index in the table GetRecordCount counts, so it must be below that count,
    ''' and fieldName must be a column of that table.
    ''' </summary>
    Private Sub SetC06Value(ByVal row As Integer, ByVal fieldName As String, ByVal value As Object)

        If TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2(row).Item(fieldName) = value
        Else

            HtsNofushoOutputData.HtsC06xData.M_HtsC06(row).Item(fieldName) = value
        End If
    End Sub

    ''' <summary>
    ''' Returns the raw item, DBNull included, which is how SetDataToSheet detects a null Kbn.
    ''' </summary>
    Private Function GetC06ObjectValue(ByVal row As Integer, ByVal fieldName As String) As Object

        If TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            Return HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2(row).Item(fieldName)
        End If

        Return HtsNofushoOutputData.HtsC06xData.M_HtsC06(row).Item(fieldName)
    End Function

    ''' <summary>
    ''' The three typed getters pass the raw item through NullReplace. SetDataToSheet uses them
    ''' wherever a DBNull needs no special case.
    ''' </summary>
    Private Function GetC06DecimalValue(ByVal row As Integer, ByVal fieldName As String) As Decimal

        Return NullReplace.NDec(GetC06ObjectValue(row, fieldName))
    End Function

    Private Function GetC06StringValue(ByVal row As Integer, ByVal fieldName As String) As String

        Return NullReplace.NStr(GetC06ObjectValue(row, fieldName))
    End Function

    Private Function GetC06BooleanValue(ByVal row As Integer, ByVal fieldName As String) As Boolean

        Return NullReplace.NBool(GetC06ObjectValue(row, fieldName))
    End Function

#End Region


End Class
