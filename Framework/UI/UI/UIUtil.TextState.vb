Imports System.Drawing
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    Partial Public Class UIUtil

        ''' <summary>
        ''' The state a result field shows: Input (typed by hand: plain colours, editable), Result (the calculated
        ''' result), Calculated (the result taken over from actual figures), Invalid (shown only: greyed, not
        ''' editable). The other names are the states the screens record and read back; they show plainly.
        ''' </summary>
        Public Enum TextState
            ''' <summary>
            ''' Normal comes first, so it is the enum's zero value; GetResultTextState answers it
            ''' for a control that has no recorded state.
            ''' </summary>
            [Normal]
            [Input]
            [Result]
            [Calculated]
            [Invalid]
            [AllInput]
            [Nothing]
            [OverWriteBox]
            [MustInput]
            [Active]
            [Actual]
            [All]
            [Auto]
            [AUTO_CALC]
            [Black]
            [Blue]
            [Calc]
            [CalcAble]
            [CalcData]
            [CanNotInput]
            [Change]
            [CommonTextEdit]
            [Completion]
            [Default]
            [Disable]
            [Disabled]
            [DisableNothing]
            [Display]
            [Edit]
            [Edited]
            [Editing]
            [EditState]
            [Empty]
            [Enable]
            [Enabled]
            [Etched]
            [Exed]
            [Explicit]
            [Expression]
            [ExternalData]
            [Fixed]
            [Free]
            [FuriStateMisyu]
            [Gray]
            [Hand]
            [Hide]
            [HideUpInputOnly]
            [Inactive]
            [Init]
            [Initialized]
            [InputData]
            [InputKbn]
            [InputOnly]
            [Invisible]
            [Keep]
            [KeyValue]
            [LabelState]
            [LargeNumeric]
            [LINK_EXCEL_INPUT_DATA]
            [Locked]
            [Manual]
            [Modified]
            [Modify]
            [Nomal]
            [None]
            [NoPerfomance]
            [NotEditing]
            [NotSet]
            [NotUse]
            [Null]
            [Numeric]
            [NumZero]
            [OnlyRendo]
            [OnlyTextBox]
            [Output]
            [Over]
            [Override]
            [overwrite]
            [OverWriteAndChangeData]
            [OverWrited]
            [OverWriteInput]
            [OverWriteOn]
            [Overwriting]
            [Overwritten]
            [Plain]
            [Protect]
            [R_INPUT_DISABLE]
            [R_NINPUT_ENABLE]
            [ReadOnly]
            [Real]
            [Reference]
            [Rendo]
            [RendoUwagaki]
            [Required]
            [ResultCalc]
            [ResultData]
            [ResultDeemSet]
            [ResultIncluded]
            [Resulting]
            [ResultInput]
            [ResultNumeric]
            [ResultOverWrite]
            [ResultReadOnly]
            [ResultText]
            [RL_NINPUT_MIGASAN_ENABLE]
            [Show]
            [Shudo]
            [SmallNumeric]
            [SummaryEdit]
            [Syudo]
            [Text]
            [TEXT_BOLD_NUM]
            [TEXT_NOMAL]
            [TEXT_STANDARD]
            [ToHankaku]
            [Unchanged]
            [Undefined]
            [UnderLine]
            [Uwagaki]
            [ValueOverWrite]
            [Visible]
            [W_INPUT_ENABLE]
            [Writable]
        End Enum

        ''' <summary>
        ''' ConditionalWeakTable takes only reference types as values, so the enum value is kept in
        ''' this small class.
        ''' </summary>
        Private Class StateBox
            Public Value As TextState
        End Class

        ''' <summary>
        ''' Entries are keyed by the control object itself, not its name, and the table does not
        ''' keep a control alive, so a collected control's state goes with it.
        ''' </summary>
        Private Shared ReadOnly States As New ConditionalWeakTable(Of Control, StateBox)

        Friend Shared ReadOnly ResultBackColor As Color = Color.FromArgb(255, 255, 204)
        Friend Shared ReadOnly CalculatedBackColor As Color = Color.FromArgb(204, 236, 255)
        ''' <summary>
        ''' Only controls use this grey; the sheet version of Invalid takes the sheet's own disabled
        ''' colours.
        ''' </summary>
        Friend Shared ReadOnly InvalidBackColor As Color = Color.FromArgb(237, 242, 242)

        ''' <summary>Shows state on the result field control (colours, editability) and records it.</summary>
        Public Shared Sub SetResultTextState(ByVal control As Control, Optional ByVal state As TextState = TextState.Input)
            ' GetValue creates the box on the first call for a control, and later calls overwrite
            ' it. The state is recorded before any colours change, so every state passed is read
            ' back exactly, including the many that only show plainly.
            States.GetValue(control, Function(c) New StateBox()).Value = state
            Select Case state
                Case TextState.Result
                    ShowState(control, ResultBackColor, SystemColors.WindowText, True)
                Case TextState.Calculated
                    ShowState(control, CalculatedBackColor, SystemColors.WindowText, True)
                Case TextState.Invalid
                    ShowState(control, InvalidBackColor, SystemColors.GrayText, False)
                ' Each state other than Result, Calculated and Invalid lands here; for example,
                ' Input (the default) and Normal both give plain window colours and an editable
                ' field.
                Case Else
                    ShowState(control, SystemColors.Window, SystemColors.WindowText, True)
            End Select
        End Sub

        ''' <summary>The state last set on control (Normal when none was).</summary>
        Public Shared Function GetResultTextState(ByVal control As Control) As TextState
            Dim box As StateBox = Nothing
            ' The null check keeps TryGetValue from getting Nothing. A control that was never set
            ' and one set to Normal read back alike.
            If control IsNot Nothing AndAlso States.TryGetValue(control, box) Then Return box.Value
            Return TextState.Normal
        End Function

        ''' <summary>Enables or greys out a control and sets its result state.</summary>
        Public Shared Sub SetEnable(ByVal control As Control, ByVal enabled As Boolean, ByVal state As TextState)
            ' The state is applied after the two-argument overload, so the state's ForeColor and
            ' TabStop, and its BackColor on a non-label, replace any that the overload set.
            SetEnable(control, enabled)
            SetResultTextState(control, state)
        End Sub

        Private Shared Sub ShowState(ByVal control As Control, ByVal back As Color, ByVal fore As Color, ByVal editable As Boolean)
            ' Labels keep their own ground; input fields take the state's colours.
            If Not TypeOf control Is Label Then control.BackColor = back
            ' Labels still take the foreground colour, so an Invalid label shows grey text on its
            ' own ground.
            control.ForeColor = fore
            ' Only text boxes become read-only; other controls keep taking input and lose only
            ' their tab stop.
            Dim field As TextBoxBase = TryCast(control, TextBoxBase)
            If field IsNot Nothing Then field.ReadOnly = Not editable
            ' Without a tab stop, Invalid fields are skipped by Tab. They are also skipped by the
            ' Enter move in TreeInputBase2, which calls SelectNextControl with tabStopOnly True.
            control.TabStop = editable
        End Sub

    End Class

End Namespace
