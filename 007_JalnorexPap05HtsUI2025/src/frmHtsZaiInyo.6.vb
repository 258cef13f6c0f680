' Tracks which account codes typed into the five entry sheets are in use, calling AssignKamoku and
' UnAssignKamoku as codes are entered, changed or cleared, and repainting rows of the master sheet
' shtKamoku. Codes are stored as text in columns 0 and 1 of each entry sheet and are read with
' CInt, so non-numeric text in those cells raises an exception. UpdateInyoKamoku compares a cell's
' earlier text, held in the preKamokuCode field, with its current text and then recalculates that
' row through CalcInyoKamoku. The clear buttons release a sheet's codes before wiping it, because
' the release reads the codes from the cells. SetDefaultNozeiJutoKin fills the first cell of
' shtZaiNozeiJutoKin with the code that ToKamokuCode maps from internal code 920.
#Region "インポート"

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Main
Imports Jalnorex.Pap05.Framework.Report
Imports System.Linq
Imports System.Text.RegularExpressions
Imports GrapeCity.Win.ElTabelle

#End Region

Partial Public Class frmHtsZaiInyo
    Inherits FormBase
    Private Enum MessageType
        ErrorMessage
        InfomationMessage
        ConfirmMessage
        WarningMessage
    End Enum

    ''' <summary>
    ''' Selects which sheet UnAssignSheetKamoku walks; each member matches one entry sheet and one
    ''' clear button.
    ''' </summary>
    Private Enum ChohyoKbn
        KashidaoreHikiateSonyu
        HenpinChoseiHikiate
        KashidaoreKanjo
        KosaihiKanjoKamoku
        ZaiNozeiJutoKin
    End Enum

    Private Structure KamokuData
        '計上金額
        Public Kingaku As Decimal
        '科目コード
        Public Code As Integer
        '科目名
        Public Name As String
    End Structure

    ''' <summary>
    ''' Orders Range objects by TopRow, ascending. For example, ranges at rows 5 and 2 compare as 3,
    ''' so the range at row 2 sorts first. Passing any object that is not a Range makes CType throw.
    ''' </summary>
    Private Class KamokuCodeRowComparer
        Implements IComparer

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return CType(x, Range).TopRow - CType(y, Range).TopRow
        End Function
    End Class


    ''' <summary>
    ''' Registers again every code currently typed in columns 0 and 1 of all five sheets, scanning
    ''' MaxRows rows per sheet. The Boolean result of AssignKamoku is ignored here, so a code it
    ''' rejects is left in its cell.
    ''' </summary>
    Private Sub AssignAllKamoku()
        Dim i As Integer

        'シート上で動的に科目を追加した場合、シート上の科目コードを取得して
        '値があれば表示上区別するために背景色を変える
        For i = 0 To shtZaiNozeiJutoKin.MaxRows - 1
            ' Empty cells are skipped because CInt fails on empty text; non-numeric text still
            ' throws.
            If shtZaiNozeiJutoKin(0, i).Text <> "" Then
                Call AssignKamoku(CInt(shtZaiNozeiJutoKin(0, i).Text))
            End If
            If shtZaiNozeiJutoKin(1, i).Text <> "" Then
                Call AssignKamoku(CInt(shtZaiNozeiJutoKin(1, i).Text))
            End If
        Next

        'シート上で動的に科目を追加した場合、シート上の科目コードを取得して
        '値があれば表示上区別するために背景色を変える
        For i = 0 To shtKashidaoreHikiateSonyu.MaxRows - 1
            If shtKashidaoreHikiateSonyu(0, i).Text <> "" Then
                Call AssignKamoku(CInt(shtKashidaoreHikiateSonyu(0, i).Text))
            End If
            If shtKashidaoreHikiateSonyu(1, i).Text <> "" Then
                Call AssignKamoku(CInt(shtKashidaoreHikiateSonyu(1, i).Text))
            End If
        Next

        'シート上で動的に科目を追加した場合、シート上の科目コードを取得して
        '値があれば表示上区別するために背景色を変える
        For i = 0 To shtHenpinChoseiHikiate.MaxRows - 1
            If shtHenpinChoseiHikiate(0, i).Text <> "" Then
                Call AssignKamoku(CInt(shtHenpinChoseiHikiate(0, i).Text))
            End If
            If shtHenpinChoseiHikiate(1, i).Text <> "" Then
                Call AssignKamoku(CInt(shtHenpinChoseiHikiate(1, i).Text))
            End If
        Next

        'シート上で動的に科目を追加した場合、シート上の科目コードを取得して
        '値があれば表示上区別するために背景色を変える
        For i = 0 To shtKashidaoreKanjo.MaxRows - 1
            If shtKashidaoreKanjo(0, i).Text <> "" Then
                Call AssignKamoku(CInt(shtKashidaoreKanjo(0, i).Text))
            End If
            If shtKashidaoreKanjo(1, i).Text <> "" Then
                Call AssignKamoku(CInt(shtKashidaoreKanjo(1, i).Text))
            End If
        Next

        'シート上で動的に科目を追加した場合、シート上の科目コードを取得して
        '値があれば表示上区別するために背景色を変える
        For i = 0 To shtKosaihiKanjoKamoku.MaxRows - 1
            If shtKosaihiKanjoKamoku(0, i).Text <> "" Then
                Call AssignKamoku(CInt(shtKosaihiKanjoKamoku(0, i).Text))
            End If
            If shtKosaihiKanjoKamoku(1, i).Text <> "" Then
                Call AssignKamoku(CInt(shtKosaihiKanjoKamoku(1, i).Text))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Resets the display only: every row of shtKamoku gets NON_ASSIGN_COLOR, and UnAssignKamoku is
    ''' not called for any code.
    ''' </summary>
    Private Sub UnAssignAllKamoku()
        Dim i As Integer

        For i = 0 To shtKamoku.Rows.Count - 1
            shtKamoku.Rows(i).BackColor = NON_ASSIGN_COLOR
        Next
    End Sub

    ''' <summary>
    ''' Scans rows from the top and returns the first empty code cell, checking column 0 before
    ''' column 1 in each row. For example, if row 0 is full and row 1 has column 0 filled but column
    ''' 1 empty, the result is Position(1, 1).
    ''' </summary>
    Private Function GetBlankKamokuCodePos(ByVal sht As JalnorexSheet) As Position
        Dim i As Integer
        For i = 0 To sht.Rows.Count - 1
            If sht(0, i).Text = "" Then
                Return New Position(0, i)
            ElseIf sht(1, i).Text = "" Then
                Return New Position(1, i)
            End If
        Next
        ' Every row has both codes filled, so callers must check for (-1, -1) before using the
        ' result.
        Return New Position(-1, -1)
    End Function

    ''' <summary>
    ''' Reconciles one edited code cell. The earlier text comes from the preKamokuCode field, which
    ''' is set outside this method, and the current text comes from the active cell. Empty text on
    ''' either side becomes -1.
    ''' </summary>
    Private Sub UpdateInyoKamoku(ByVal shtEx As JalnorexSheetEx)
        Dim currentKamokuCode As Integer
        ' This local shadows the field of the same name, which is why the field is read through
        ' Me.
        Dim preKamokuCode As Integer
        If Me.preKamokuCode <> "" Then
            preKamokuCode = CInt(Me.preKamokuCode)
        Else
            preKamokuCode = -1
        End If
        If shtEx.ActiveCell.Text <> "" Then
            currentKamokuCode = CInt(shtEx.ActiveCell.Text)
        Else
            currentKamokuCode = -1
        End If

        ' From empty to a code: the new code is kept only if AssignKamoku accepts it; otherwise
        ' the cell is blanked.
        If preKamokuCode = -1 And currentKamokuCode <> -1 Then
            If AssignKamoku(currentKamokuCode) Then
                shtEx(shtEx.ActivePosition.Column, shtEx.ActivePosition.Row).Text = currentKamokuCode.ToString()
            Else
                shtEx(shtEx.ActivePosition.Column, shtEx.ActivePosition.Row).Text = ""
            End If
        ElseIf preKamokuCode <> -1 And currentKamokuCode <> -1 Then
            If AssignKamoku(currentKamokuCode) Then
                shtEx(shtEx.ActivePosition.Column, shtEx.ActivePosition.Row).Text = currentKamokuCode.ToString()
                Call UnAssignKamoku(preKamokuCode)
            Else
                shtEx(shtEx.ActivePosition.Column, shtEx.ActivePosition.Row).Text = preKamokuCode.ToString()
            End If
        ElseIf preKamokuCode <> -1 And currentKamokuCode = -1 Then
            Call UnAssignKamoku(preKamokuCode)
        End If

        ' 金額再計算処理
        CalcInyoKamoku(shtEx, shtEx.ActivePosition.Row)

    End Sub

    ''' <summary>
    ''' Codes are released before Clear, because UnAssignSheetKamoku reads them from the cells that
    ''' Clear empties. An exception, such as one from non-numeric code text, is shown as an error,
    ''' and the sheet is then left uncleared.
    ''' </summary>
    Private Sub btnClearZaiNozeiJutoKin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearZaiNozeiJutoKin.Click
        Try
            Call UnAssignSheetKamoku(ChohyoKbn.ZaiNozeiJutoKin)

            ' The range covers every column and row of the sheet, and only the cell text is
            ' cleared.
            Me.shtZaiNozeiJutoKin.Clear(New Range(0, 0, Me.shtZaiNozeiJutoKin.MaxColumns - 1, Me.shtZaiNozeiJutoKin.MaxRows - 1), DataTransferMode.Text)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same order as the other clear handlers: release the codes first, then clear the text.
    ''' </summary>
    Private Sub btnClearKashidaoreHikiateSonyu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearKashidaoreHikiateSonyu.Click
        Try
            Call UnAssignSheetKamoku(ChohyoKbn.KashidaoreHikiateSonyu)

            Me.shtKashidaoreHikiateSonyu.Clear(New Range(0, 0, Me.shtKashidaoreHikiateSonyu.MaxColumns - 1, Me.shtKashidaoreHikiateSonyu.MaxRows - 1), DataTransferMode.Text)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnClearHenpinChoseiHikiate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearHenpinChoseiHikiate.Click
        Try
            Call UnAssignSheetKamoku(ChohyoKbn.HenpinChoseiHikiate)

            Me.shtHenpinChoseiHikiate.Clear(New Range(0, 0, Me.shtHenpinChoseiHikiate.MaxColumns - 1, Me.shtHenpinChoseiHikiate.MaxRows - 1), DataTransferMode.Text)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnClearKashidaoreKanjo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearKashidaoreKanjo.Click
        Try
            Call UnAssignSheetKamoku(ChohyoKbn.KashidaoreKanjo)

            Me.shtKashidaoreKanjo.Clear(New Range(0, 0, Me.shtKashidaoreKanjo.MaxColumns - 1, Me.shtKashidaoreKanjo.MaxRows - 1), DataTransferMode.Text)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the other clear handlers, but restores a fixed label after clearing.
    ''' </summary>
    Private Sub btnClearKosaihiKanjoKamoku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearKosaihiKanjoKamoku.Click
        Try
            Call UnAssignSheetKamoku(ChohyoKbn.KosaihiKanjoKamoku)

            Dim rg As Range = New Range(0, 0, Me.shtKosaihiKanjoKamoku.MaxColumns - 1, Me.shtKosaihiKanjoKamoku.MaxRows - 1)
            Me.shtKosaihiKanjoKamoku.Clear(rg, DataTransferMode.Text)
            ' Writes the label 交際費 back into column 2 of row 0, so this sheet is never left fully
            ' blank after a clear.
            Me.shtKosaihiKanjoKamoku.Item(2, 0).Text = "交際費"

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Releases every code found in columns 0 or 1 of the chosen sheet. An enum value outside the
    ''' five cases does nothing.
    ''' </summary>
    Private Sub UnAssignSheetKamoku(ByVal chohyo As ChohyoKbn)
        Dim i As Integer
        Select Case chohyo
            Case ChohyoKbn.ZaiNozeiJutoKin
                For i = 0 To Me.shtZaiNozeiJutoKin.MaxRows - 1
                    '0列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtZaiNozeiJutoKin(0, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtZaiNozeiJutoKin(0, i).Text))
                    End If
                    '1列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtZaiNozeiJutoKin(1, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtZaiNozeiJutoKin(1, i).Text))
                    End If
                Next
            Case ChohyoKbn.KashidaoreHikiateSonyu
                For i = 0 To Me.shtKashidaoreHikiateSonyu.MaxRows - 1
                    '0列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtKashidaoreHikiateSonyu(0, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtKashidaoreHikiateSonyu(0, i).Text))
                    End If
                    '1列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtKashidaoreHikiateSonyu(1, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtKashidaoreHikiateSonyu(1, i).Text))
                    End If
                Next
            Case ChohyoKbn.HenpinChoseiHikiate
                For i = 0 To Me.shtHenpinChoseiHikiate.MaxRows - 1
                    '0列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtHenpinChoseiHikiate(0, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtHenpinChoseiHikiate(0, i).Text))
                    End If
                    '1列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtHenpinChoseiHikiate(1, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtHenpinChoseiHikiate(1, i).Text))
                    End If
                Next
            Case ChohyoKbn.KashidaoreKanjo
                For i = 0 To Me.shtKashidaoreKanjo.MaxRows - 1
                    '0列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtKashidaoreKanjo(0, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtKashidaoreKanjo(0, i).Text))
                    End If
                    '1列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtKashidaoreKanjo(1, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtKashidaoreKanjo(1, i).Text))
                    End If
                Next
            Case ChohyoKbn.KosaihiKanjoKamoku
                For i = 0 To Me.shtKosaihiKanjoKamoku.MaxRows - 1
                    '0列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtKosaihiKanjoKamoku(0, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtKosaihiKanjoKamoku(0, i).Text))
                    End If
                    '1列目の科目コードに入力があれば、その値を使用して科目割り当てを解除
                    If Me.shtKosaihiKanjoKamoku(1, i).Text <> "" Then
                        Call UnAssignKamoku(CInt(Me.shtKosaihiKanjoKamoku(1, i).Text))
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Maps an internal code to the account code shown in the master sheet. hsTblIchiCD is searched
    ''' for an entry whose value equals naibucode, and that entry's key is used as a row index into
    ''' shtKamoku, whose column 0 holds the code. For example, an entry with key 3 and value 920
    ''' returns the number in row 3, column 0.
    ''' </summary>
    Private Function ToKamokuCode(ByVal naibucode As Integer) As Integer
        Dim key As Object
        For Each key In hsTblIchiCD.Keys
            ' Entries whose values are not Integer are skipped.
            If TypeOf hsTblIchiCD(key) Is Integer Then
                If Integer.Parse(hsTblIchiCD(key).ToString()) = naibucode Then
                    Dim kamokucode As String = Me.shtKamoku(0, Integer.Parse(key.ToString())).Text
                    ' Only all-digit text is parsed. Blank or other text returns -1, and the first
                    ' matching entry decides even when its text is not numeric.
                    If System.Text.RegularExpressions.Regex.IsMatch(kamokucode, "^[0-9]+$") Then
                        Return Integer.Parse(kamokucode)
                    End If
                    Return -1
                End If
            End If
        Next
        ' No entry had the requested value.
        Return -1
    End Function

    ''' <summary>
    ''' Clears shtZaiNozeiJutoKin, then seeds row 0 with the account code mapped from internal code
    ''' 920 and recalculates that row.
    ''' </summary>
    Private Sub SetDefaultNozeiJutoKin()
        Dim rg As New Range(0, 0, Me.shtZaiNozeiJutoKin.MaxColumns - 1, Me.shtZaiNozeiJutoKin.MaxRows - 1)
        Me.shtZaiNozeiJutoKin.Clear(rg, DataTransferMode.Text)

        Dim kamokuCode As Integer
        kamokuCode = ToKamokuCode(920)
        ' A -1 from ToKamokuCode is still passed to AssignKamoku. The cell is filled only when
        ' AssignKamoku returns True; otherwise the sheet stays empty.
        If AssignKamoku(kamokuCode) Then
            Me.shtZaiNozeiJutoKin(0, 0).Text = kamokuCode.ToString()
            CalcInyoKamoku(shtZaiNozeiJutoKin, 0)
        End If
    End Sub

End Class
