' Stand-in for the enumerations of the GrapeCity ElTabelle control library.
' Only the names the callers write exist; the numbers that designers cast (CType(n, ...)) keep the meaning the callers show.

Namespace GrapeCity.Win.ElTabelle

    Public Enum KeyAction
        [Right] = 0
        [Left] = 1
        [ShiftTab] = 2
        [Tab] = 3
        [EndEdit] = 4
        [EnterCell] = 5
        [RightCell] = 6
        [LeftCell] = 7
        [UpCell] = 8
        [DownCell] = 9
        [CancelCurrentMode] = 10
        [ColumnLastCell] = 11
        [ToggleDropDown] = 12
        [NextCell] = 13
        [NextRow] = 14
        [PreviousCell] = 15
        [PreviousColumn] = 16
        [LeaveCell] = 17
        [StopEdit] = 18
        [ActiveCellNextTab] = 19
        [LastCell] = 20
        [VerticalNext] = 21
        [VerticalPrevious] = 22
        [CellEditEndMoveDown] = 23
        [PrevCell] = 24
        [SelectNextSheet] = 25
        [SelectLastCellInPreviousRow] = 26
        [ActiveCellPrev] = 27
        [CursorMoveUp] = 28
        [CursorMoveDown] = 29
        [RecalcAll] = 30
        [ColumnFirst] = 31
        [CellDown] = 32
        [CellUp] = 33
        [EditMoveFocus] = 34
        [MoveNext] = 35
        [MovePrevious] = 36
        [PrevCharacter] = 37
        [NextCharacter] = 38
        [InsertRow] = 39
        [StartEdit] = 40
        [EndEditMode] = 41
        [CellSelect] = 42
        [CancelEdit] = 43
        [ControlEnd] = 44
        [FirstRow] = 45
        [CommitEditing] = 46
        [CurrentCell] = 47
        [AddRow] = 48
        [LeaveControl] = 49
        [CancelEditing] = 50
        [MoveUp] = 51
        [MoveDown] = 52
        [NextCellNoSelect] = 53
        [PrevCellNoSelect] = 54
        [Escape] = 55
        [SelectNone] = 56
        [PreviousRow] = 57
        [ExitCell] = 58
        [CancelCurrentCell] = 59
        [MoveLeft] = 60
        [MoveRight] = 61
        [Cancel] = 62
        [ExitCellEdit] = 63
        [ReselectCell] = 64
        [ShiftEnter] = 65
        [Enter] = 66
        [Insert] = 67
        [TabRight] = 68
        [TabLeft] = 69
        [MoveToPreviousCell] = 70
        [MoveToNextCell] = 71
        [EnterKey] = 72
        [CtrlHome] = 73
        [CellClear] = 74
        [UndoEnter] = 75
        [ColumnHome] = 76
        [NextColumnWrap] = 77
        [PreviousColumnWrap] = 78
        [PreviousRowWrap] = 79
        [NextRowWrap] = 80
        [RangeScrollLastColumn] = 81
        [GoToActiveCell] = 82
        [CancelMode] = 83
        [ExitEdit] = 84
        [FieldEnter] = 85
        [Next] = 86
        [Priv] = 87
        [ChangeLastEdit] = 88
        [ClearCell] = 89
        [BackSpace] = 90
        [PreviousCellWithWrap] = 91
        [NextCellWithWrap] = 92
        [Up] = 93
        [Down] = 94
        [ClearSelect] = 95
        [TabOut] = 96
        [ShiftEnterAction] = 97
        [EnterAction] = 98
        [DeleteLineAction] = 99
        [PrevCol] = 100
        [NextCol] = 101
        [MoveLast] = 102
        [MovePrev] = 103
        [ToggleInsertMode] = 104
        [NormalEnter] = 105
    End Enum

    ''' <summary>How the active cell was moved, as LeaveCell tells it: 99 by the mouse, 2 back (Shift+Tab, Shift+Enter, left and
    ''' up), 3 on (Tab, Enter, right and down), a record's wrap on its own. The pages compare the numbers and the names, each name
    ''' of a way sharing its number.</summary>
    Public Enum MoveStatus
        [MouseClick] = 99
        [Mouse] = 99
        [Click] = 99
        [ClickMove] = 99
        [ByMouse] = 99
        [MoveStatusMouseClick] = 99
        [PrevCell] = 2
        [PreviousCell] = 2
        [ShiftTab] = 2
        [BackTab] = 2
        [Prev] = 2
        [PreviousMove] = 2
        [MoveToPrevious] = 2
        [MoveStatusPrevCell] = 2
        [ByShiftTabOrShiftEnter] = 2
        [NextCell] = 3
        [Tab] = 3
        [Next] = 3
        [NextMove] = 3
        [MoveToNext] = 3
        [MoveStatusNextCell] = 3
        [ByTabOrEnter] = 3
        [HorizontalWrap] = 22
        [HorizontalWrapReverse] = 23
    End Enum

    Public Enum DataTransferMode
        [InsRowCol] = 0
        [All] = 1
        [Value] = 2
        [ValuesAndFormulas] = 3
        [ValuesAndFormats] = 4
        [Formatted] = 5
        [Values] = 6
        [Formats] = 7
        [Formula] = 8
        [Move] = 9
        [Format] = 10
        [Entry] = 11
        [Cells] = 12
        [Formulas] = 13
        [Everything] = 14
        [BlockSize] = 15
        [DataOnly] = 16
        [CellBlock] = 17
        [FormattingOnly] = 18
        [Cell] = 19
        [CellContents] = 20
        [Data] = 21
        [Text] = 22
        [InsertRowsWithBorders] = 23
        [CopyPaste] = 24
        [FormatOnly] = 25
        [RangeInfo] = 26
        [StyleInfo] = 27
    End Enum

    Public Enum MKeyAction
        [PreviousRow] = 0
        [PreviousCellBySpreadSheetCompatibility] = 1
        [NextRow] = 2
        [NextCellBySpreadSheetCompatibility] = 3
        [CellContentsClear] = 4
        [Enter] = 5
        [PrevColumn] = 6
        [ComplementCurrent] = 7
        [MRowDown] = 8
        [EditMoveFocus] = 9
        [EndEdit] = 10
        [MoveNextRow] = 11
        [MovePreviousRow] = 12
        [LastColumn] = 13
        [CancelEdit] = 14
        [LeftCell] = 15
        [RightCellOrFirstNextRow] = 16
        [LeaveCell] = 17
        [Right] = 18
        [Up] = 19
        [Down] = 20
        [GotoLastData] = 21
        [NextCell] = 22
        [PrevCell] = 23
        [Cancel] = 24
        [ChangeLastEdit] = 25
        [PreviousCellWithWrap] = 26
        [NextCellWithWrap] = 27
        [TabOut] = 28
        [obsoleteEnterWraped] = 29
    End Enum

    Public Enum CellNotifyEvents
        [DropDown] = 0
        [CloseUp] = 1
        [Query] = 2
        [Change] = 3
        [ValueChanged] = 4
        [TextChanged] = 5
        [EditorGotFoucs] = 6
        [EditorLostFoucs] = 7
        [ActiveCellChanged] = 8
        [CheckBoxChanged] = 9
        [MouseClick] = 10
        [LeaveCell] = 11
        [CellContentsCheckOnChanged] = 12
        [DropOpen] = 13
        [Enter] = 14
        [Validating] = 15
        [DataChanged] = 16
        [CellValidated] = 17
        [LostFocus] = 18
        [EraseContents] = 19
        [PasteContents] = 20
        [EnterCell] = 21
        [CloseEditor] = 22
        [DropDownOpened] = 23
        [DropDownClosed] = 24
        [CheckChanged] = 25
        [SetData] = 26
        [EditControlDropDown] = 27
        [EditControlCloseUp] = 28
        [AfterCellEdit] = 29
        [CellValueChanged] = 30
        [EndEdit] = 31
        [CurrentCellChanged] = 32
        [EditModeOff] = 33
        [BeginEdit] = 34
        [SelectionChanged] = 35
        [TextInput] = 36
        [EnterEditMode] = 37
        [LeaveEditMode] = 38
    End Enum

    Public Enum EditType
        [None] = 0
        [ReadOnly] = 1
        [EditOnInput] = 2
        [LinesCells] = 3
        [Editor] = 4
        [AdvancedClear] = 5
        [ComboBox] = 6
        [GridEdit] = 7
        [Drop] = 8
        [Protected] = 9
        [Overwrite] = 10
        [KeyAndMouse] = 11
        [User1] = 12
        [StringEdit] = 13
        [MultiCell] = 14
        [SingleCell] = 15
        [ImageEditor] = 16
        [Select] = 17
        [Logical] = 18
        [OLE] = 19
        [obsoleteReadOnly] = 20
        [obsoleteEditOnly] = 21
        [SimpleEditAppend] = 22
    End Enum

    Public Enum DirectionMode
        [None] = 0
        [NoneDirection] = 1
    End Enum

    Public Enum BorderLineStyle
        [Hair] = 0
        [Dash] = 1
        [Thin] = 2
        [Thick] = 3
        [Double] = 4
        [Dotted] = 5
        [Solid] = 6
        [Empty] = 7
        [ThinSolid] = 8
    End Enum

    Public Enum RangeStyle
        [NoFill] = 0
        [Standard] = 1
        [ColumnHeader] = 2
        [Sheet] = 3
        [Cells] = 4
        [Values] = 5
        [Plugins] = 6
        [Style] = 7
    End Enum

    Public Enum Borders
        [AllBorder] = 0
        [Horizontal] = 1
        [DiagonalDown] = 2
        [Bottom] = 3
        [All] = 4
    End Enum

    Public Enum ScrollOnThumbTrack
        [Both] = 0
        [None] = 1
        [HorizontalAndVertical] = 2
    End Enum

    Public Enum TabStyle
        [None] = 0
        [Single] = 1
        [Office2007] = 2
    End Enum

    Public Enum SortOrder
        [Ascending] = 0
        [Descending] = 1
    End Enum

    Public Enum SelectableArea
        [Cell] = 0
        [AllCell] = 1
        [None] = 2
    End Enum

    Public Enum SelectionType
        [Range] = 0
        [Cell] = 1
        [MultipleRange] = 2
    End Enum

    Public Enum MViewMode
        [Free] = 0
        [Page] = 1
    End Enum

    Public Enum UIAction
        [Copy] = 0
        [RangeSelect] = 1
        [SelectRange] = 2
    End Enum

    Public Enum BlocksType
        [Row] = 0
        [SelectBlocks] = 1
        [Selection] = 2
        [CellRanges] = 3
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
        [BackColor] = 0
        [ColorAndPattern] = 1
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
