' Shared helpers that move values between screen controls and data, style result cells and
' editors, and load calculation output into form data objects. The SetNValue overloads write a raw
' data value into each kind of editor, with DBNull meaning empty. The matching GetNValue overloads
' read the value back and turn empty input into DBNull, so a value can go to the control and back.
' SetResultStateKbn reduces three flags to one text state, which SetResultTextState or UIUtil then
' applies to a sheet cell or a control. The SetCalcData overloads replace each named dataset in a
' target object with the calculated table whose name maps to it.
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("11.4.3")>
Partial Public Class HtsCommon

    ''' <summary>
    ''' The font is fixed here and not read from user settings; the existing comment gives the
    ''' reason. GetKoteiGuideFontSize pairs with it to supply the size.
    ''' </summary>
    Public Shared Function GetKoteiGuideFontFamily() As String
        Return "ＭＳ ゴシック"  '工程ガイドはMS ゴシック以外だと日本語が表示されない
    End Function

    Public Shared Function GetKoteiGuideFontSize() As Single
        Return 11  '工程ガイドのフォントサイズ　ユーザー設定に任す必要なし
    End Function

    ''' <summary>
    ''' 選択行連動のみコントロールの切り替え
    ''' </summary>
    ''' <param name="obj">コントロール</param>
    ''' <param name="isRendoOnly">選択行連動のみ</param>
    ''' <remarks></remarks>
    Public Shared Sub SetRendoOnly(ByVal obj As Control, ByVal isRendoOnly As Boolean)
        ' Select Case True runs the first Case whose type test holds. A control of any other type
        ' falls through and is left unchanged. In both branches ReadOnly, TabStop and BackColor
        ' are switched together, so a read-only editor is also skipped by Tab and tinted.
        Select Case True
            Case TypeOf obj Is JalnorexTextEditor
                With DirectCast(obj, JalnorexTextEditor)

                    If isRendoOnly Then
                        .ReadOnly = True
                        .TabStop = False
                        ' The lavender tint marks a field that is read-only in this mode. The Else
                        ' branch restores the standard window background.
                        .BackColor = Color.FromArgb(220, 210, 255)
                    Else
                        .ReadOnly = False
                        .TabStop = True
                        .BackColor = SystemColors.Window
                    End If

                End With

            Case TypeOf obj Is JalnorexNumericEditor
                With DirectCast(obj, JalnorexNumericEditor)

                    If isRendoOnly Then
                        .ReadOnly = True
                        .TabStop = False
                        .BackColor = Color.FromArgb(220, 210, 255)
                    Else
                        .ReadOnly = False
                        .TabStop = True
                        .BackColor = SystemColors.Window
                    End If

                End With

        End Select
    End Sub

    ''' <summary>
    ''' 結果セルの状態を実績からの転記または入力に設定
    ''' </summary>
    ''' <param name="shtEx"></param>
    ''' <param name="pos"></param>
    ''' <param name="setKbn"></param>
    ''' <param name="setManual"></param>
    ''' <param name="setReadOnly"></param>
    ''' <remarks>@add start 20121107 変更要望No.001対応</remarks>
    Public Shared Sub SetResultStateKbn(ByVal shtEx As JalnorexSheetEx, ByVal pos As Position, ByVal setKbn As Boolean, ByVal setManual As Boolean, ByVal setReadOnly As Boolean)
        ' Flag priority is setReadOnly, then setManual, then setKbn. For example, setKbn=True with
        ' setManual=True gives Input, and any call with setReadOnly=True gives Invalid whatever
        ' the other two flags are.
        If setReadOnly Then
            SetResultTextState(shtEx, pos, UIUtil.TextState.Invalid)
        ElseIf setManual Then
            '手入力時
            SetResultTextState(shtEx, pos, UIUtil.TextState.Input)
        ElseIf setKbn Then
            '選択時：実績ローカル転記
            SetResultTextState(shtEx, pos, UIUtil.TextState.Calculated)
        Else
            '選択解除時：結果計算結果転記
            SetResultTextState(shtEx, pos, UIUtil.TextState.Result)
        End If
    End Sub

    ''' <summary>
    ''' Any TextState value other than the four handled here leaves the cell unchanged. Input and
    ''' Invalid both leave the cell unlocked. They differ in colours and in whether the cell can be
    ''' activated.
    ''' </summary>
    Public Shared Sub SetResultTextState(ByVal shtEx As JalnorexSheetEx, ByVal pos As Position, ByVal txtstate As Framework.UI.UIUtil.TextState)
        Select Case txtstate
            Case UIUtil.TextState.Input
                shtEx.Controller.SetCellBackColor(pos, shtEx.BackColor)
                shtEx.Controller.SetCellForeColor(pos, shtEx.ForeColor)
                ' Sheet protection is lifted while the cell's Lock flag is changed and then turned
                ' back on. This keeps the rest of the sheet protected, and this one cell stays
                ' editable under protection.
                shtEx.Protect = False
                shtEx(pos.Column, pos.Row).Lock = False
                shtEx.Protect = True
                shtEx(pos.Column, pos.Row).CanActivate = True
            ' Result and Calculated first mark the cell as a result cell, only if it is not one
            ' already. They differ only in the write-only flag passed next, which sets the colour
            ' for computed versus transferred values.
            Case UIUtil.TextState.Result
                '計算結果表示
                If shtEx.Controller.IsResultCell(pos) = False Then
                    shtEx.Controller.SetResultCell(pos, True)
                End If
                '計算結果のコントロール色
                shtEx.Controller.SetCellWriteOnly(pos, True)

            Case UIUtil.TextState.Calculated
                '計算結果表示
                If shtEx.Controller.IsResultCell(pos) = False Then
                    shtEx.Controller.SetResultCell(pos, True)
                End If
                '実績結果のコントロール色
                shtEx.Controller.SetCellWriteOnly(pos, False)

            ' Invalid uses the sheet's disabled colours and unlocks the cell like Input does. It
            ' is kept out of reach by setting CanActivate to False.
            Case UIUtil.TextState.Invalid
                shtEx.Controller.SetCellBackColor(pos, shtEx.DisabledBackColor)
                shtEx.Controller.SetCellForeColor(pos, shtEx.DisabledForeColor)
                shtEx.Protect = False
                shtEx(pos.Column, pos.Row).Lock = False
                shtEx.Protect = True
                shtEx(pos.Column, pos.Row).CanActivate = False
        End Select
    End Sub

    ''' <summary>
    ''' The control overload follows the same flag priority as the sheet overload. It also sets
    ''' TabStop: off only for the read-only case and on for the other three states.
    ''' </summary>
    Public Shared Sub SetResultStateKbn(ByVal obj As Control, ByVal setKbn As Boolean, ByVal setManual As Boolean, ByVal setReadOnly As Boolean)
        If setReadOnly Then
            '参照のみ表示
            UIUtil.SetResultTextState(obj, UIUtil.TextState.Invalid)
            obj.TabStop = False
        Else
            If setManual Then
                '手入力時
                UIUtil.SetResultTextState(obj, UIUtil.TextState.Input)
            ElseIf setKbn Then
                '選択時：実績ローカル転記
                UIUtil.SetResultTextState(obj, UIUtil.TextState.Calculated)
            Else
                '選択解除時：結果計算結果転記
                UIUtil.SetResultTextState(obj, UIUtil.TextState.Result)
            End If
            obj.TabStop = True
        End If
    End Sub


    'コントロールの値を設定
    Friend Shared Sub SetNValue(esmText As JalnorexTextEditor, obj As Object)
        ' DBNull clears the editor, and any other value is shown through ToString. Passing Nothing
        ' would reach obj.ToString and fail, so callers pass DBNull for empty.
        If obj Is DBNull.Value Then
            esmText.Clear()
        Else
            esmText.Text = obj.ToString
        End If
    End Sub
    '數值
    Friend Shared Sub SetNValue(esmNumeric As JalnorexNumericEditor, obj As Object)
        Try
            If obj Is DBNull.Value Then
                esmNumeric.Clear()
            Else
                ' The value is converted with CDec and passed through DecimalUtil.CutDecimal
                ' together with the editor's MaxValue, MinValue and display digit setting. This
                ' fits the number to what the editor accepts before it is assigned.
                esmNumeric.Value = DecimalUtil.CutDecimal(CDec(obj), CType(esmNumeric, GrapeCity.Win.Input.Number).MaxValue, CType(esmNumeric, GrapeCity.Win.Input.Number).MinValue, CType(esmNumeric, GrapeCity.Win.Input.Number).DisplayFormat.Digit)
            End If
        Catch ex As ArgumentOutOfRangeException
            ' Only ArgumentOutOfRangeException is caught. It is rethrown as Pap05Exception with
            ' the control name and the raw value added to the message. A failed CDec conversion
            ' raises a different exception and passes through unwrapped.
            Throw New Pap05Exception(ex.Message & " ControlName=" & esmNumeric.Name & " Value=" & CStr(obj), ex)
        End Try
    End Sub

    ''' <summary>
    ''' 多行のテキストに設定します。
    ''' </summary>
    ''' <param name="esmMulti">多行のテキスト</param>
    ''' <param name="obj">後続処理おブジェクト</param>
    Friend Shared Sub SetNValue(esmMulti As JalnorexMultiLineTextBox, obj As Object)
        If obj Is DBNull.Value Then
            ' The multi-line box sets Text to an empty string instead of calling Clear. GetNValue
            ' for this type maps that empty string back to DBNull.
            esmMulti.Text = ""
        Else
            esmMulti.Text = obj.ToString
        End If
    End Sub

    Friend Shared Sub SetNValue(esmDate As JalnorexDateTimeEditor, obj As Object)
        If obj Is DBNull.Value Then
            esmDate.Clear()
        Else
            ' The value is converted with CDate and wrapped in DateTimeEx because the editor's
            ' Value is of that type. GetNValue unwraps it with DateTimeEx.ToDateTime.
            esmDate.Value = New GrapeCity.Win.Input.DateTimeEx(CDate(obj))
        End If
    End Sub

    Friend Shared Sub SetNValue(esmDate As JalnorexDateTimeEditor2, obj As Object)
        ' These editors accept the data value directly through DBValue, so any DBNull handling is
        ' left to the control itself. The Editor3, ResultEditor3 and Tel overloads work the same
        ' way.
        esmDate.DBValue = obj
    End Sub

    Friend Shared Sub SetNValue(esmDate As JalnorexDateTimeEditor3, obj As Object)
        esmDate.DBValue = obj
    End Sub

    Friend Shared Sub SetNValue(esmDate As JalnorexResultDateTimeEditor3, obj As Object)
        esmDate.DBValue = obj
    End Sub

    Friend Shared Sub SetNValue(esmMRowSheetEx As JalnorexMultiRowSheetEx, pos As MPosition, obj As Object)
        If obj Is DBNull.Value Then
            esmMRowSheetEx(pos).Value = Nothing
        ElseIf TypeOf (esmMRowSheetEx(pos.MRow, pos.Column, pos.Row).Editor) Is NumberEditor AndAlso IsNumeric(obj) = True Then
            Dim oNumberEditor As NumberEditor = CType(esmMRowSheetEx(pos.MRow, pos.Column, pos.Row).Editor, NumberEditor)
            esmMRowSheetEx(pos.MRow, pos.Column, pos.Row).Value = DecimalUtil.CutDecimal(CDec(obj), oNumberEditor.MaxValue, oNumberEditor.MinValue, oNumberEditor.DisplayFormat.Digit)
        Else
            esmMRowSheetEx(pos).Value = obj
        End If
    End Sub

    Friend Shared Sub SetNValue(esmSheetEx As JalnorexSheetEx, pos As Position, obj As Object)
        If obj Is DBNull.Value Then
            esmSheetEx(pos.Column, pos.Row).Value = Nothing
        ElseIf TypeOf (esmSheetEx(pos.Column, pos.Row).Editor) Is NumberEditor AndAlso IsNumeric(obj) = True Then
            Dim oNumberEditor As NumberEditor = CType(esmSheetEx(pos.Column, pos.Row).Editor, NumberEditor)
            esmSheetEx(pos.Column, pos.Row).Value = DecimalUtil.CutDecimal(CDec(obj), oNumberEditor.MaxValue, oNumberEditor.MinValue, oNumberEditor.DisplayFormat.Digit)
        Else
            esmSheetEx(pos.Column, pos.Row).Value = obj
        End If
    End Sub

    Friend Shared Sub SetNValue(esmCmb As JalnorexComboEditor, obj As Object)
        If obj Is DBNull.Value Then
            ' DBNull sets Text to Nothing. GetNValue for combos then tests Text.Length, which
            ' relies on the editor returning a non-null Text.
            esmCmb.Text = Nothing
        Else
            esmCmb.Text = obj.ToString
        End If
    End Sub

    '20170126 Add Start 
    Friend Shared Sub SetNValue(esmMsk As JalnorexMaskedEdit, obj As Object)
        If obj Is DBNull.Value Then
            esmMsk.Text = Nothing
        Else
            esmMsk.Text = obj.ToString
        End If
    End Sub
    '20170126 Add End
    '20170220 Add Start 結果用マスク
    Friend Shared Sub SetNValue(esmMsk As JalnorexResultMaskedEdit, obj As Object)
        If obj Is DBNull.Value Then
            esmMsk.Text = Nothing
        Else
            esmMsk.Text = obj.ToString
        End If
    End Sub
    '20170220 Add End

    Friend Shared Sub SetNValue(esmTel As JalnorexTelEditor, obj As Object)
        esmTel.DBValue = obj
    End Sub

    'コントロールの値を取得
    Friend Shared Function GetNValue(esmText As JalnorexTextEditor) As Object
        ' An empty string and a cleared editor both read back as DBNull, so an emptied field is
        ' stored as null and never as "".
        If esmText.Text = "" Then
            Return DBNull.Value
        Else
            Return esmText.Text
        End If
    End Function

    Friend Shared Function GetNValue(esmNumeric As JalnorexNumericEditor) As Object
        If esmNumeric.Value Is Nothing Then
            Return DBNull.Value
        Else
            ' The non-null case returns CalculateValue rather than Value.
            Return esmNumeric.CalculateValue
        End If
    End Function

    Friend Shared Function GetNValue(esmMulti As JalnorexMultiLineTextBox) As Object
        If esmMulti.Text = "" Then
            Return DBNull.Value
        Else
            Return esmMulti.Text
        End If
    End Function

    Friend Shared Function GetNValue(esmDate As JalnorexDateTimeEditor) As Object
        If esmDate.Value Is Nothing Then
            Return DBNull.Value
        Else
            ' The editor's DateTimeEx value is converted back to a DateTime, which reverses the
            ' wrapping done in SetNValue.
            Return GrapeCity.Win.Input.DateTimeEx.ToDateTime(esmDate.Value)
        End If
    End Function

    Friend Shared Function GetNValue(esmDate As JalnorexDateTimeEditor2) As Object
        Return esmDate.DBValue
    End Function

    Friend Shared Function GetNValue(esmDate As JalnorexDateTimeEditor3) As Object
        Return esmDate.DBValue
    End Function

    Friend Shared Function GetNValue(esmMRowSheetEx As JalnorexMultiRowSheetEx, pos As MPosition) As Object
        ' A Nothing cell value is mapped to DBNull, which mirrors SetNValue writing Nothing for
        ' DBNull. Any other value, including an empty string, is returned as it is.
        If esmMRowSheetEx(pos).Value Is Nothing Then
            Return DBNull.Value
        Else
            Return esmMRowSheetEx(pos).Value
        End If
    End Function

    'changed start 2020/07/30 長期対応 #8
    Friend Shared Function GetNValue(esmSheetEx As JalnorexSheetEx, pos As Position) As Object
        If esmSheetEx(pos.Column, pos.Row).Value Is Nothing Then
            Return DBNull.Value
        Else
            Return esmSheetEx(pos.Column, pos.Row).Value
        End If
    End Function
    'changed end 2020/07/30 長期対応 #8

    Friend Shared Function GetNValue(esmCmb As JalnorexComboEditor) As Object
        If esmCmb.Text.Length = 0 Then
            Return DBNull.Value
        Else
            Return esmCmb.Text
        End If
    End Function

    Friend Shared Function GetNValue(esmMsk As JalnorexMaskedEdit) As Object
        ' The test is for Nothing only. A masked edit holding an empty string therefore returns ""
        ' and not DBNull, unlike the text and combo getters.
        If esmMsk.Text Is Nothing Then
            Return DBNull.Value
        Else
            Return esmMsk.Text
        End If
    End Function

    ''' <summary>
    ''' 例外のメッセージを内部例外まで連結して取得
    ''' </summary>
    Public Shared Function GetErrorMessage(ByRef msg As String, ByVal ex As Exception) As String
        ' Recursion stops here when the inner-exception chain ends. When the top-level ex is
        ' Nothing, msg is returned unchanged.
        If IsNothing(ex) Then
            Return msg
        End If

        ' The separator is added only when msg already has text, so the first exception in the
        ' chain starts without a header. For example, an outer and an inner exception give: outer
        ' message, its stack trace, a blank line, the separator, then the inner message and its
        ' stack trace.
        If msg <> "" Then
            msg = msg & vbCrLf
            msg = msg & vbCrLf
            msg = msg & "InnerException ------------------------------------------"
            msg = msg & vbCrLf
        End If
        msg = msg & ex.Message
        msg = msg & vbCrLf
        msg = msg & ex.StackTrace

        ' msg is ByRef, so the recursive call adds each inner exception to the same string and its
        ' return value is not needed. The caller's variable is also left holding the full text.
        GetErrorMessage(msg, ex.InnerException)

        Return msg
    End Function

    '計算結果をデータに設定
    Friend Shared Sub SetCalcData(ByVal dsCalc As DataSet, ByVal shinkokushoData As HtsShinkokushoInputData)
        ' A missing or table-less DataSet leaves the target data unchanged.
        If dsCalc Is Nothing OrElse dsCalc.Tables.Count <= 0 Then
            Return
        End If

        Dim dataName As String
        Dim dt As DataTable
        For Each dt In dsCalc.Tables
            ' The target name is the table name without its first two characters, plus "Data". For
            ' example, a table named "T_Kihon" maps to "KihonData". A table name shorter than two
            ' characters makes Substring throw.
            dataName = dt.TableName.Substring(2) & "Data"
            ' The steps run in order: clear the target, accept changes, merge in the calculated
            ' rows, then accept changes again. This way the target holds only this calculation's
            ' rows, all marked unchanged, so later edits are tracked from the calculated values.
            ' Here and in the next overload FindDataset is used without a Nothing check, so every
            ' table name must resolve.
            shinkokushoData.FindDataset(dataName).Clear()
            shinkokushoData.FindDataset(dataName).AcceptChanges()
            shinkokushoData.FindDataset(dataName).Merge(dt)
            shinkokushoData.FindDataset(dataName).AcceptChanges()
        Next
    End Sub

    Friend Shared Sub SetCalcData(ByVal dsCalc As DataSet, ByVal shinkokushoYoteiData As HtsShinkokushoYoteiInputResultData)
        If dsCalc Is Nothing OrElse dsCalc.Tables.Count <= 0 Then
            Return
        End If

        Dim dataName As String
        Dim dt As DataTable
        For Each dt In dsCalc.Tables
            dataName = dt.TableName.Substring(2) & "Data"
            shinkokushoYoteiData.FindDataset(dataName).Clear()
            shinkokushoYoteiData.FindDataset(dataName).AcceptChanges()
            shinkokushoYoteiData.FindDataset(dataName).Merge(dt)
            shinkokushoYoteiData.FindDataset(dataName).AcceptChanges()
        Next
    End Sub

    Friend Shared Sub SetCalcData(ByVal dsCalc As DataSet, ByVal reportResultData As HtsReportResultData)
        If dsCalc Is Nothing OrElse dsCalc.Tables.Count <= 0 Then
            Return
        End If

        Dim dataName As String
        Dim dt As DataTable
        For Each dt In dsCalc.Tables
            dataName = dt.TableName.Substring(2) & "Data"
            ' Unlike the first two overloads, this one and the overloads below skip any table
            ' whose derived name has no matching dataset. The rest of dsCalc can then include
            ' tables the target does not hold.
            If Not IsNothing(reportResultData.HtsPrintResultClass.FindDataset(dataName)) Then
                reportResultData.HtsPrintResultClass.FindDataset(dataName).Clear()
                reportResultData.HtsPrintResultClass.FindDataset(dataName).AcceptChanges()
                reportResultData.HtsPrintResultClass.FindDataset(dataName).Merge(dt)
                reportResultData.HtsPrintResultClass.FindDataset(dataName).AcceptChanges()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same replace-and-accept sequence as above, applied directly to the data object, with
    ''' unmatched table names skipped.
    ''' </summary>
    Friend Shared Sub SetCalcData(ByVal dsCalc As DataSet, ByVal NoufuListInputData As HtsNoufuListInputResultData)
        If dsCalc Is Nothing OrElse dsCalc.Tables.Count <= 0 Then
            Return
        End If

        Dim dataName As String
        Dim dt As DataTable
        For Each dt In dsCalc.Tables
            dataName = dt.TableName.Substring(2) & "Data"
            If Not IsNothing(NoufuListInputData.FindDataset(dataName)) Then
                NoufuListInputData.FindDataset(dataName).Clear()
                NoufuListInputData.FindDataset(dataName).AcceptChanges()
                NoufuListInputData.FindDataset(dataName).Merge(dt)
                NoufuListInputData.FindDataset(dataName).AcceptChanges()
            End If
        Next
    End Sub

    Friend Shared Sub SetCalcData(ByVal dsCalc As DataSet, ByVal NoufuListOutputData As HtsNoufuListOutputResultData)
        If dsCalc Is Nothing OrElse dsCalc.Tables.Count <= 0 Then
            Return
        End If

        Dim dataName As String
        Dim dt As DataTable
        For Each dt In dsCalc.Tables
            dataName = dt.TableName.Substring(2) & "Data"
            If Not IsNothing(NoufuListOutputData.FindDataset(dataName)) Then
                NoufuListOutputData.FindDataset(dataName).Clear()
                NoufuListOutputData.FindDataset(dataName).AcceptChanges()
                NoufuListOutputData.FindDataset(dataName).Merge(dt)
                NoufuListOutputData.FindDataset(dataName).AcceptChanges()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same sequence as above, with unmatched table names skipped.
    ''' </summary>
    Friend Shared Sub SetCalcData(ByVal dsCalc As DataSet, ByVal ShinkokushoYoteiOutputData As HtsShinkokushoYoteiOutputResultData)
        If dsCalc Is Nothing OrElse dsCalc.Tables.Count <= 0 Then
            Return
        End If

        Dim dataName As String
        Dim dt As DataTable
        For Each dt In dsCalc.Tables
            dataName = dt.TableName.Substring(2) & "Data"
            If Not IsNothing(ShinkokushoYoteiOutputData.FindDataset(dataName)) Then
                ShinkokushoYoteiOutputData.FindDataset(dataName).Clear()
                ShinkokushoYoteiOutputData.FindDataset(dataName).AcceptChanges()
                ShinkokushoYoteiOutputData.FindDataset(dataName).Merge(dt)
                ShinkokushoYoteiOutputData.FindDataset(dataName).AcceptChanges()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same sequence as above, with unmatched table names skipped.
    ''' </summary>
    Friend Shared Sub SetCalcData(ByVal dsCalc As DataSet, ByVal nofushoData As HtsNofushoOutputResultData)
        If dsCalc Is Nothing OrElse dsCalc.Tables.Count <= 0 Then
            Return
        End If

        Dim dataName As String
        Dim dt As DataTable
        For Each dt In dsCalc.Tables
            dataName = dt.TableName.Substring(2) & "Data"
            If Not IsNothing(nofushoData.FindDataset(dataName)) Then
                nofushoData.FindDataset(dataName).Clear()
                nofushoData.FindDataset(dataName).AcceptChanges()
                nofushoData.FindDataset(dataName).Merge(dt)
                nofushoData.FindDataset(dataName).AcceptChanges()
            End If
        Next
    End Sub

End Class
