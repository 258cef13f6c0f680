' Stand-in for the enumerations of the GrapeCity ElTabelle control library, written from the values its callers use.
' Only the names the callers write exist; the numbers that designers cast (CType(n, ...)) keep the meaning the callers show.

Namespace GrapeCity.Win.ElTabelle

    Public Enum KeyAction
        [Escape] = 0
        [ColumnHome] = 1
        [Next] = 2
        [Priv] = 3
        [MoveToPreviousCell] = 4
        [MoveToNextCell] = 5
        [CellClear] = 6
        [Right] = 7
        [Left] = 8
        [ShiftTab] = 9
        [Tab] = 10
        [EndEdit] = 11
        [StartEdit] = 12
        [NextColumnWrap] = 13
        [PreviousColumnWrap] = 14
        [PreviousRowWrap] = 15
        [NextRowWrap] = 16
        [StopEdit] = 17
        [CellDown] = 18
        [CellUp] = 19
        [ExitCellEdit] = 20
        [NextCell] = 21
        [LeaveCell] = 22
        [CancelCurrentCell] = 23
        [ExitCell] = 24
        [MoveUp] = 25
        [MoveDown] = 26
        [GoToActiveCell] = 27
        [CurrentCell] = 28
        [CancelEditing] = 29
        [InsertRow] = 30
        [EnterKey] = 31
        [VerticalNext] = 32
        [VerticalPrevious] = 33
        [CellSelect] = 34
        [Enter] = 35
        [UndoEnter] = 36
        [PreviousCell] = 37
        [AddRow] = 38
        [ActiveCellPrev] = 39
        [ControlEnd] = 40
        [EditMoveFocus] = 41
        [EnterCell] = 42
        [LeaveControl] = 43
        [Cancel] = 44
        [RangeScrollLastColumn] = 45
        [TabRight] = 46
        [TabLeft] = 47
        [ExitEdit] = 48
        [MoveNext] = 49
        [MovePrevious] = 50
        [ReselectCell] = 51
        [MoveLeft] = 52
        [MoveRight] = 53
        [ClearCell] = 54
        [PrevCharacter] = 55
        [NextCharacter] = 56
        [PrevCell] = 57
        [CursorMoveUp] = 58
        [CursorMoveDown] = 59
        [ColumnFirst] = 60
        [RecalcAll] = 61
        [ToggleDropDown] = 62
        [NextRow] = 63
        [PreviousColumn] = 64
        [SelectNone] = 65
        [PreviousRow] = 66
        [FirstRow] = 67
        [CtrlHome] = 68
        [LastCell] = 69
        [RightCell] = 70
        [LeftCell] = 71
        [UpCell] = 72
        [DownCell] = 73
        [CancelCurrentMode] = 74
        [ColumnLastCell] = 75
        [CommitEditing] = 76
        [SelectNextSheet] = 77
        [SelectLastCellInPreviousRow] = 78
        [ChangeLastEdit] = 79
        [CancelMode] = 80
        [EndEditMode] = 81
        [NextCellNoSelect] = 82
        [PrevCellNoSelect] = 83
        [CellEditEndMoveDown] = 84
        [FieldEnter] = 85
        [CancelEdit] = 86
        [ActiveCellNextTab] = 87
        [ShiftEnter] = 88
        [Insert] = 89
        [BackSpace] = 90
        [ShiftEnterAction] = 91
        [EnterAction] = 92
        [DeleteLineAction] = 93
        [PreviousCellWithWrap] = 94
        [NextCellWithWrap] = 95
        [Up] = 96
        [Down] = 97
        [ClearSelect] = 98
        [TabOut] = 99
        [MoveLast] = 100
        [MovePrev] = 101
        [ToggleInsertMode] = 102
        [PrevCol] = 103
        [NextCol] = 104
    End Enum

    Public Enum MoveStatus
        [MouseClick] = 0
        [PrevCell] = 1
        [NextCell] = 2
        [HorizontalWrap] = 3
        [HorizontalWrapReverse] = 4
        [MoveStatusMouseClick] = 5
        [MoveStatusPrevCell] = 6
        [MoveStatusNextCell] = 7
        [MoveToPrevious] = 8
        [MoveToNext] = 9
        [Prev] = 10
        [Next] = 11
        [PreviousCell] = 12
        [BackTab] = 13
        [Tab] = 14
        [ClickMove] = 15
        [PreviousMove] = 16
        [NextMove] = 17
        [Click] = 18
        [Mouse] = 19
        [ShiftTab] = 20
        [ByMouse] = 21
        [ByShiftTabOrShiftEnter] = 22
        [ByTabOrEnter] = 23
    End Enum

    Public Enum DataTransferMode
        [All] = 0
        [Values] = 1
        [Value] = 2
        [InsRowCol] = 3
        [RangeInfo] = 4
        [StyleInfo] = 5
        [Cells] = 6
        [Formula] = 7
        [Text] = 8
        [DataOnly] = 9
        [FormattingOnly] = 10
        [Data] = 11
        [Cell] = 12
        [CellContents] = 13
        [InsertRowsWithBorders] = 14
        [CellBlock] = 15
        [Entry] = 16
        [Everything] = 17
        [Format] = 18
        [Move] = 19
        [Formulas] = 20
        [Formats] = 21
        [FormatOnly] = 22
        [BlockSize] = 23
        [ValuesAndFormulas] = 24
        [CopyPaste] = 25
        [Formatted] = 26
        [ValuesAndFormats] = 27
    End Enum

    Public Enum MKeyAction
        [GotoLastData] = 0
        [PreviousRow] = 1
        [PreviousCellBySpreadSheetCompatibility] = 2
        [NextRow] = 3
        [NextCellBySpreadSheetCompatibility] = 4
        [CellContentsClear] = 5
        [LeaveCell] = 6
        [NextCell] = 7
        [PrevCell] = 8
        [Cancel] = 9
        [ComplementCurrent] = 10
        [CancelEdit] = 11
        [LeftCell] = 12
        [RightCellOrFirstNextRow] = 13
        [Right] = 14
        [Enter] = 15
        [EditMoveFocus] = 16
        [LastColumn] = 17
        [EndEdit] = 18
        [MoveNextRow] = 19
        [MovePreviousRow] = 20
        [ChangeLastEdit] = 21
        [Up] = 22
        [Down] = 23
        [PrevColumn] = 24
        [MRowDown] = 25
        [PreviousCellWithWrap] = 26
        [NextCellWithWrap] = 27
        [TabOut] = 28
    End Enum

    Public Enum CellNotifyEvents
        [DropDown] = 0
        [CloseUp] = 1
        [Query] = 2
        [Change] = 3
        [CellContentsCheckOnChanged] = 4
        [TextChanged] = 5
        [EndEdit] = 6
        [DataChanged] = 7
        [CellValidated] = 8
        [BeginEdit] = 9
        [MouseClick] = 10
        [LeaveCell] = 11
        [SetData] = 12
        [CellValueChanged] = 13
        [CurrentCellChanged] = 14
        [EditModeOff] = 15
        [DropOpen] = 16
        [Enter] = 17
        [Validating] = 18
        [EditControlDropDown] = 19
        [EditControlCloseUp] = 20
        [ActiveCellChanged] = 21
        [AfterCellEdit] = 22
        [ValueChanged] = 23
        [LostFocus] = 24
        [DropDownOpened] = 25
        [DropDownClosed] = 26
        [CheckChanged] = 27
        [EditorGotFoucs] = 28
        [EditorLostFoucs] = 29
        [CheckBoxChanged] = 30
        [EnterCell] = 31
        [CloseEditor] = 32
        [EraseContents] = 33
        [PasteContents] = 34
        [SelectionChanged] = 35
        [TextInput] = 36
        [EnterEditMode] = 37
        [LeaveEditMode] = 38
    End Enum

    Public Enum EditType
        [None] = 0
        [StringEdit] = 1
        [KeyAndMouse] = 2
        [Logical] = 3
        [MultiCell] = 4
        [Drop] = 5
        [SingleCell] = 6
        [Select] = 7
        [User1] = 8
        [ReadOnly] = 9
        [EditOnInput] = 10
        [GridEdit] = 11
        [ComboBox] = 12
        [ImageEditor] = 13
        [Editor] = 14
        [AdvancedClear] = 15
        [LinesCells] = 16
        [Protected] = 17
        [Overwrite] = 18
        [OLE] = 19
    End Enum

    Public Enum DirectionMode
        [NoneDirection] = 0
        [None] = 1
    End Enum

    Public Enum BorderLineStyle
        [ThinSolid] = 0
        [Hair] = 1
        [Thin] = 2
        [Solid] = 3
        [Empty] = 4
        [Double] = 5
        [Dotted] = 6
        [Dash] = 7
        [Thick] = 8
    End Enum

    Public Enum RangeStyle
        [Values] = 0
        [Plugins] = 1
        [Standard] = 2
        [Cells] = 3
        [Style] = 4
        [Sheet] = 5
        [NoFill] = 6
        [ColumnHeader] = 7
    End Enum

    Public Enum Borders
        [All] = 0
        [Horizontal] = 1
        [Bottom] = 2
        [AllBorder] = 3
        [DiagonalDown] = 4
    End Enum

    Public Enum ScrollOnThumbTrack
        [None] = 0
        [HorizontalAndVertical] = 1
        [Both] = 2
    End Enum

    Public Enum TabStyle
        [Single] = 0
        [Office2007] = 1
        [None] = 2
    End Enum

    Public Enum SortOrder
        [Ascending] = 0
        [Descending] = 1
    End Enum

    Public Enum SelectableArea
        [AllCell] = 0
        [Cell] = 1
        [None] = 2
    End Enum

    Public Enum SelectionType
        [Cell] = 0
        [MultipleRange] = 1
        [Range] = 2
    End Enum

    Public Enum MViewMode
        [Page] = 0
        [Free] = 1
    End Enum

    Public Enum UIAction
        [Copy] = 0
        [SelectRange] = 1
        [RangeSelect] = 2
    End Enum

    Public Enum BlocksType
        [CellRanges] = 0
        [Row] = 1
        [Selection] = 2
        [SelectBlocks] = 3
    End Enum

    Public Enum GridLineStyle
        [None] = 0
    End Enum

    Public Enum ScrollBarStyle
        [None] = 0
    End Enum

    Public Enum VScrollUnit
        [None] = 0
    End Enum

    Public Enum ViewMode
        [Clear] = 0
        [Normal] = 1
    End Enum

    Public Enum CellLocation
        [BottomRight] = 0
    End Enum

    Public Enum CellInfo
        [ColorAndPattern] = 0
        [BackColor] = 1
    End Enum

    Public Enum AlignHorizontal
        [Left] = 0
        [Right] = 1
        [Center] = 2
    End Enum

End Namespace

Namespace GrapeCity.Win.ElTabelle.Editors

    Public Enum DropDownItemsStyle
        [DescriptionRight] = 0
    End Enum

End Namespace
