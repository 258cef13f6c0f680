Namespace Pap05.Framework.Data

    Partial Public Class FwkConst

        ''' <summary>How a sheet offers help on its cells (the kinds the screens' designers pick; Normal: the cell's tool tip).</summary>
        Public Enum SheetHelpKind
            [Normal]
            [CellHelp]
            [Close]
            [ConditionJumper]
            [DisplayHelpOnMarkCellOnly]
            [F1]
            [F2]
            [F2Only]
            [Grid]
            [Help]
            [HelpDisp]
            [Helper]
            [Hts]
            [InOutHelp]
            [InputCustomTool]
            [Item]
            [Kaisetsu]
            [Key]
            [KoteiHelp]
            [KubunList]
            [MemoOnly]
            [Non]
            [None]
            [P]
            [Paper_HelpB]
            [SameLineInput]
            [ScreenHelp]
            [SEARCH]
            [SelectList]
            [SelectRowMode]
            [SheetHelpGuideAndGR]
            [ShiteiSeigen]
            [Something]
            [Text]
            [TextBox]
            [Tooltip]
            [Type1]
            [URLPrefixOnSheet]
            [Ver2]
            [ポップアップ]
        End Enum

        ''' <summary>How a multi-row sheet offers help on its cells (Normal: the cell's tool tip).</summary>
        Public Enum MultiRowSheetHelpKind
            [Normal]
            [Detail]
            [FullCell]
            [Large]
            [List]
            [Name]
            [R]
            [SortHide]
            [Standard]
        End Enum

        ''' <summary>Whether a user may use a licensed function.</summary>
        Public Enum LicenceFuncPermissionKbn
            NotPermitted
            Permitted
        End Enum

    End Class

End Namespace
