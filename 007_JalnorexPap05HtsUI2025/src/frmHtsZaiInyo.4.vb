' Keeps the print-line settings of this form in step with the account grid, and holds the form's
' lock and message helpers. ExclusionRegist builds the shared exParam and takes a lock for the
' current user context. ExclusionRelease later checks and frees the lock using that same exParam.
' Each print line on an allocation sheet holds up to two account codes in columns 0 and 1, a name
' in column 2 and an amount in column 3. SetDefaultInyoKamoku and the sheet event handlers fill
' those cells through CalcInyoKamoku and UpdateInyoKamoku, while RefreshInyoKamoku rewrites the
' stored M_HtsInyoKamoku rows from shtKamoku.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Core
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.NumericCalculator
Imports Jalnorex.Pap05.Framework.Library.Printing
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.UI.JalnorexUserControl
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common.UI.UserComponent.CommonUserControls
Imports Jalnorex.Pap05.Common.UI
Imports System.Security.Principal
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.CellEvents
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Partial Public Class frmHtsZaiInyo
    Inherits FormBase

#Region "Field"
#End Region

#Region "protected field"
#End Region

#Region "科目設定"
#End Region

#Region "Method"

    ''' <summary>
    ''' Fills exParam from UserContext with a fresh GUID, and ExclusionRelease reuses this exParam,
    ''' so it must run after this method. When registration returns CheckResult False, the stored
    ''' "Exclusion_Err_Komonsaki" text is shown, IsExclusionError is set and the form closes itself.
    ''' </summary>
    Protected Sub ExclusionRegist()
        Dim exController As ExclusionController = New ExclusionController
        Dim msg As New MessageInfoData
        Dim FLG As ServiceGateway.FwkMessageInfoLogicGW = New ServiceGateway.FwkMessageInfoLogicGW

        ' A new GUID on each registration gives this lock entry its own identity, apart from other
        ' entries for the same user and office.
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "HtsF"

        Dim result As ExclusionResultData

        ' Any failure inside the controller is rethrown as a Pap05Exception that wraps the
        ' original, so callers see a single exception type for lock errors.
        Try
            result = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Read, False)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try

        If result.CheckResult = False Then
            '排他制御に対する結果は既に取得していたものを使用している。
            msg = FLG.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' The flag is set before CloseMe, so it already reads True while the form is closing.
            IsExclusionError = True
            CloseMe()
        End If
    End Sub

    ''' <summary>
    ''' Checks the lock described by exParam at level None, and calls ExclusionRelease only when
    ''' that check returns CheckResult False.
    ''' </summary>
    Protected Sub ExclusionRelease()
        Dim exController As ExclusionController = New ExclusionController
        Dim Result As ExclusionResultData
        Result = exController.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
        If Result.CheckResult = False Then
            Dim ExpResult As Boolean = exController.ExclusionRelease(UserContext, exParam, True)
        End If
    End Sub


    ''' <summary>
    ''' Looks up the text for msgId and shows it in the dialog style chosen by msgType, then returns
    ''' the button pressed. InfomationMessage is shown just like ConfirmMessage, with Yes/No buttons
    ''' and a question icon. A msgType outside the four cases leaves result at its default,
    ''' DialogResult.None.
    ''' </summary>
    Private Function ShowMessage(ByVal msgId As String, ByVal msgType As MessageType) As System.Windows.Forms.DialogResult
        Dim FLG As ServiceGateway.FwkMessageInfoLogicGW = New ServiceGateway.FwkMessageInfoLogicGW
        Dim msg As MessageInfoData = FLG.GetMessageInfo(UserContext, msgId, "", "", "", "", "", "")
        ' A message id with no registered text shows an error naming that id and returns
        ' DialogResult.None, without showing any other dialog.
        If msg Is Nothing Then
            ShowErrorMessage("メッセージが登録されていません。'" + msgId + "'を登録してください", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return DialogResult.None
        End If

        Dim result As DialogResult
        Select Case msgType
            Case MessageType.ErrorMessage
                result = ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Case MessageType.WarningMessage
                result = ShowWarningMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Warning, False)
            Case MessageType.ConfirmMessage
                result = ShowConfirmMessage(msg.MessageContents, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False)
            Case MessageType.InfomationMessage
                result = ShowConfirmMessage(msg.MessageContents, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False)
        End Select
        Return result
    End Function


#End Region

    ''' <summary>
    ''' Rewrites the name and amount of every M_HtsInyoKamoku row from shtKamoku. Codes missing from
    ''' the grid are set to null, so an account that is gone drops out of the row. The amount is
    ''' rebuilt from the codes that were found: code 1 with 1,000 and code 2 with 250 gives 1,250.
    ''' </summary>
    Private Sub RefreshInyoKamoku()

        If ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Count = 0 Then
            Exit Sub
        End If

        '交際費科目のMeisaiIdを取得する
        Dim kousaihiMeisaiId As Integer = -1
        ' Rows with InyoChohyoKbn '3' are the entertainment-expense lines. Sorting by meisaiid and
        ' taking the first row gives the fixed name to the lowest MeisaiId. With no such row,
        ' kousaihiMeisaiId stays -1 and matches nothing.
        Dim selectRows = Me.ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Select("InyoChohyoKbn='3'", "meisaiid")
        If 0 < selectRows.Length Then
            kousaihiMeisaiId = Integer.Parse(selectRows(0)("MeisaiId").ToString)
        End If

        For Each record As HtsInyoKamokuData.M_HtsInyoKamokuRow In Me.ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku

            '科目テーブルから、科目情報を取得
            Dim kamData1 As KamokuData = GetKamokuData(record.InyoKamokuCode1)
            ' Both lookups go through FindRowByKamokuCode, so a code matches only when the grid
            ' text equals its decimal string exactly.
            Dim kamData2 As KamokuData = GetKamokuData(record.InyoKamokuCode2)

            '科目コードが見つからなかった科目はNullにする
            If kamData1.Code = -1 Then
                record.SetInyoKamokuCode1Null()
            End If
            If kamData2.Code = -1 Then
                record.SetInyoKamokuCode2Null()
            End If

            '印字科目名称を更新する
            If kousaihiMeisaiId = record.MeisaiID Then
                '交際費科目の場合、科目名称はロジック上規定の「交際費」
                record.InyokamokuName = "交際費"
            Else
                ' When code 1 is not found, kamData1.Name is empty, so the row's name becomes
                ' empty even if code 2 was found.
                record.InyokamokuName = kamData1.Name
            End If

            '印字科目の金額を更新する
            record.SetInyokamokuKingakuNull()
            If kamData1.Code <> -1 Then
                '科目コード1の金額がある
                record.InyokamokuKingaku += kamData1.Kingaku
            End If

            If kamData2.Code <> -1 Then
                '科目コード2の金額がある
                record.InyokamokuKingaku += kamData2.Kingaku
            End If

        Next


    End Sub

    ''' <summary>
    ''' 印字科目のデフォルトを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDefaultInyoKamoku()
        ' Every assigned account is released first, so the AssignKamoku calls below start from
        ' nothing. Then only the cell values of the four allocation sheets are emptied.
        UnAssignAllKamoku()
        Dim kashidaoreCode1, kashidaoreCode2, hikiateSonyuCode, kosaihiCode1, kosaihiCode2 As Integer

        ' The range runs from the first cell to the last column and row of the sheet.
        ' DataTransferMode.DataOnly removes the values and leaves the cells' other settings in
        ' place.
        Dim clearRange As Range = New Range(0, 0, shtKashidaoreHikiateSonyu.MaxColumns - 1, shtKashidaoreHikiateSonyu.MaxRows - 1)
        shtKashidaoreHikiateSonyu.Clear(clearRange, DataTransferMode.DataOnly)
        clearRange = New Range(0, 0, shtHenpinChoseiHikiate.MaxColumns - 1, shtHenpinChoseiHikiate.MaxRows - 1)
        shtHenpinChoseiHikiate.Clear(clearRange, DataTransferMode.DataOnly)
        clearRange = New Range(0, 0, shtKashidaoreKanjo.MaxColumns - 1, shtKashidaoreKanjo.MaxRows - 1)
        shtKashidaoreKanjo.Clear(clearRange, DataTransferMode.DataOnly)
        clearRange = New Range(0, 0, shtKosaihiKanjoKamoku.MaxColumns - 1, shtKosaihiKanjoKamoku.MaxRows - 1)
        shtKosaihiKanjoKamoku.Clear(clearRange, DataTransferMode.DataOnly)

        SetDefaultNozeiJutoKin()

        '貸倒引当金損入
        hikiateSonyuCode = ToKamokuCode(736)
        ' The code is written into the sheet only when AssignKamoku reports success.
        ' CalcInyoKamoku then fills the name and amount of row 0.
        If AssignKamoku(hikiateSonyuCode) Then
            shtKashidaoreHikiateSonyu(0, 0).Text = hikiateSonyuCode.ToString
            CalcInyoKamoku(shtKashidaoreHikiateSonyu, 0)
        End If

        '貸倒引当金
        kashidaoreCode1 = ToKamokuCode(132)
        kashidaoreCode2 = ToKamokuCode(136)
        ' Both codes are offered to AssignKamoku before either is written, so each one is claimed
        ' even when the other fails. Whichever codes succeeded go into row 0 with code 1 first. If
        ' only code 2 is assigned, it moves into column 0, and if neither is, the row stays empty.
        Dim isAssigned1 As Boolean = AssignKamoku(kashidaoreCode1)
        Dim isAssigned2 As Boolean = AssignKamoku(kashidaoreCode2)
        If isAssigned1 AndAlso isAssigned2 Then
            shtKashidaoreKanjo(0, 0).Text = kashidaoreCode1.ToString
            shtKashidaoreKanjo(1, 0).Text = kashidaoreCode2.ToString
            CalcInyoKamoku(shtKashidaoreKanjo, 0)
        ElseIf isAssigned1 AndAlso Not isAssigned2 Then
            shtKashidaoreKanjo(0, 0).Text = kashidaoreCode1.ToString
            CalcInyoKamoku(shtKashidaoreKanjo, 0)
        ElseIf Not isAssigned1 Then
            If isAssigned2 Then
                shtKashidaoreKanjo(0, 0).Text = kashidaoreCode2.ToString
                CalcInyoKamoku(shtKashidaoreKanjo, 0)
            End If
        End If

        '交際費
        kosaihiCode1 = ToKamokuCode(747)
        kosaihiCode2 = ToKamokuCode(646)
        isAssigned1 = AssignKamoku(kosaihiCode1)
        isAssigned2 = AssignKamoku(kosaihiCode2)
        If isAssigned1 AndAlso isAssigned2 Then
            shtKosaihiKanjoKamoku(0, 0).Text = kosaihiCode1.ToString
            shtKosaihiKanjoKamoku(1, 0).Text = kosaihiCode2.ToString
            CalcInyoKamoku(shtKosaihiKanjoKamoku, 0)
            ' Column 2 is written after CalcInyoKamoku because that method never sets the name of
            ' row 0 on this sheet. The row therefore keeps the fixed name whichever codes were
            ' assigned.
            shtKosaihiKanjoKamoku(2, 0).Text = "交際費"
        ElseIf isAssigned1 AndAlso Not isAssigned2 Then
            shtKosaihiKanjoKamoku(0, 0).Text = kosaihiCode1.ToString
            CalcInyoKamoku(shtKosaihiKanjoKamoku, 0)
            shtKosaihiKanjoKamoku(2, 0).Text = "交際費"
        ElseIf Not isAssigned1 Then
            If isAssigned2 Then
                shtKosaihiKanjoKamoku(0, 0).Text = kosaihiCode2.ToString
                CalcInyoKamoku(shtKosaihiKanjoKamoku, 0)
                shtKosaihiKanjoKamoku(2, 0).Text = "交際費"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scans column 0 of shtKamoku from the top and returns the first row whose text equals the
    ''' code's decimal string, or -1 when none matches. Each call walks up to MaxRows rows.
    ''' </summary>
    Private Function FindRowByKamokuCode(ByVal kamokucode As Integer) As Integer
        For row As Integer = 0 To shtKamoku.MaxRows - 1
            If shtKamoku(0, row).Text = kamokucode.ToString Then
                Return row
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Returns the code, the name from column 1 and the amount from column 2 of the matching
    ''' shtKamoku row. When the code is not in the sheet, it returns Code -1 with an empty name and
    ''' amount 0, and callers test Code = -1 for that case. An empty amount cell is not parsed, but
    ''' other non-numeric text there makes Decimal.Parse throw.
    ''' </summary>
    Private Function GetKamokuData(ByVal kamokuCode As Integer) As KamokuData
        Dim data As KamokuData
        data = New KamokuData
        Dim row As Integer = FindRowByKamokuCode(kamokuCode)
        If row = -1 Then
            data.Code = -1
            data.Name = ""
            data.Kingaku = 0
        Else
            data.Code = kamokuCode
            data.Name = shtKamoku(1, row).Text
            If shtKamoku(2, row).Text <> "" Then
                data.Kingaku = Decimal.Parse(shtKamoku(2, row).Text)
            End If
        End If
        Return data
    End Function

    ''' <summary>
    ''' On entering any of the five allocation sheets, remembers the current code cell and records
    ''' the sheet as ActiveSheet. Errors are shown in a message box instead of leaving the event.
    ''' </summary>
    Private Sub shtWariate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtHenpinChoseiHikiate.Enter, shtKashidaoreKanjo.Enter, shtKosaihiKanjoKamoku.Enter, shtKashidaoreHikiateSonyu.Enter, shtZaiNozeiJutoKin.Enter
        Try
            Dim sht As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            SetPreKamokuCode(sht)
            ActiveSheet = sht
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Moving to another cell inside the sheet refreshes preKamokuCode the same way entering the
    ''' sheet does.
    ''' </summary>
    Private Sub shtWariate_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtHenpinChoseiHikiate.EnteredCell, shtKashidaoreKanjo.EnteredCell, shtKosaihiKanjoKamoku.EnteredCell, shtKashidaoreHikiateSonyu.EnteredCell, shtZaiNozeiJutoKin.EnteredCell
        Try
            Dim sht As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            SetPreKamokuCode(sht)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtWariate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtHenpinChoseiHikiate.Leave, shtKashidaoreKanjo.Leave, shtKosaihiKanjoKamoku.Leave, shtKashidaoreHikiateSonyu.Leave, shtZaiNozeiJutoKin.Leave
        Try
            Dim sht As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            ' The Modified flag is cleared before recomputing, so whichever of Leave and LeaveCell
            ' sees it first runs UpdateInyoKamoku and the other exits. A sheet with no changes
            ' returns without work.
            If sht.Modified Then
                sht.Modified = False
            Else
                Exit Sub
            End If
            UpdateInyoKamoku(CType(sender, JalnorexSheetEx))
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtWariate_LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs) Handles shtHenpinChoseiHikiate.LeaveCell, shtKashidaoreKanjo.LeaveCell, shtKosaihiKanjoKamoku.LeaveCell, shtKashidaoreHikiateSonyu.LeaveCell, shtZaiNozeiJutoKin.LeaveCell
        Try
            Dim sht As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            If sht.Modified Then
                sht.Modified = False
            Else
                Exit Sub
            End If
            UpdateInyoKamoku(sht)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtWariate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtHenpinChoseiHikiate.KeyDown, shtKashidaoreKanjo.KeyDown, shtKosaihiKanjoKamoku.KeyDown, shtKashidaoreHikiateSonyu.KeyDown, shtZaiNozeiJutoKin.KeyDown
        Dim sht As JalnorexSheetEx
        Try
            sht = CType(sender, JalnorexSheetEx)
            ' Delete empties only the active cell and recomputes at once. Setting e.Handled stops
            ' the sheet's own handling of the key.
            If e.KeyCode = Keys.Delete Then
                sht(sht.ActivePosition.Column, sht.ActivePosition.Row).Text = ""
                UpdateInyoKamoku(sht)
                e.Handled = True
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only columns 0 and 1 hold account codes, so preKamokuCode is captured only there. In other
    ''' columns it keeps the last code seen.
    ''' </summary>
    Private Sub SetPreKamokuCode(ByVal shtEx As JalnorexSheetEx)
        If shtEx.ActivePosition.Column < 2 Then
            preKamokuCode = shtEx.ActiveCell.Text
        End If
    End Sub

    ''' <summary>
    ''' Fills the name (column 2) and amount (column 3) of one row from the codes in columns 0 and
    ''' 1. It reads hsTblName and hsTblKingaku at the shtKamoku row index that FindRowByKamokuCode
    ''' returns. Row 0 of shtKosaihiKanjoKamoku never has its name changed here.
    ''' </summary>
    Private Sub CalcInyoKamoku(ByVal shtEx As JalnorexSheetEx, ByVal row As Integer)
        Dim kingaku As Decimal
        Dim kamokuRow1 As Integer = -1
        Dim kamokuRow2 As Integer = -1

        ' When both code cells are empty, the row's name and amount are cleared and nothing is
        ' looked up.
        If shtEx(0, row).Text = "" AndAlso shtEx(1, row).Text = "" Then
            If shtEx.Name <> shtKosaihiKanjoKamoku.Name OrElse 0 < row Then
                shtEx(2, row).Text = ""
            End If
            shtEx(3, row).Text = ""
            Exit Sub
        End If

        If shtEx(0, row).Text <> "" Then
            ' CInt throws when the code text is not numeric.
            kamokuRow1 = FindRowByKamokuCode(CInt(shtEx(0, row).Text))
        End If
        If shtEx(1, row).Text <> "" Then
            kamokuRow2 = FindRowByKamokuCode(CInt(shtEx(1, row).Text))
        End If

        ' The name comes from code 1 if possible. Code 2's name is used only when code 1 is
        ' missing from the grid or has no name entry. If neither code is found, the name cell
        ' keeps its previous text.
        If -1 < kamokuRow1 AndAlso hsTblName(kamokuRow1) IsNot Nothing Then
            If shtEx.Name <> shtKosaihiKanjoKamoku.Name OrElse 0 < row Then
                shtEx(2, row).Text = NullReplace.NStr(hsTblName(kamokuRow1))
            End If
        ElseIf -1 < kamokuRow2 AndAlso hsTblName(kamokuRow2) IsNot Nothing Then
            If shtEx.Name <> shtKosaihiKanjoKamoku.Name OrElse 0 < row Then
                shtEx(2, row).Text = NullReplace.NStr(hsTblName(kamokuRow2))
            End If
        End If

        ' The amount adds both codes and skips any code that is not found or has no amount entry.
        ' For example, 1,000 and 250 give 1,250, and two codes that are not found give 0.
        kingaku = 0
        If -1 < kamokuRow1 AndAlso hsTblKingaku(kamokuRow1) IsNot Nothing Then
            kingaku += NullReplace.NDec(hsTblKingaku(kamokuRow1))
        End If
        If -1 < kamokuRow2 AndAlso hsTblKingaku(kamokuRow2) IsNot Nothing Then
            kingaku += NullReplace.NDec(hsTblKingaku(kamokuRow2))
        End If

        ' HtsCommon.SetNValue writes the total into column 3 of the same row.
        HtsCommon.SetNValue(shtEx, New Position(3, row), kingaku)
    End Sub

End Class
