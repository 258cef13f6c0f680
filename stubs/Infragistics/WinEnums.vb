' Stand-in for the enumerations of the Infragistics control library.
' Only the names the callers write exist; the numbers that designers cast (CType(n, ...)) keep the meaning the callers show.

Namespace Infragistics.Win

    Public Enum UIElementBorderStyle
        [Default] = 0
        [None] = 1
        [Solid] = 2
        [Etched] = 3
    End Enum

    Public Enum DefaultableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum VAlign
        [Default] = 0
        [Top] = 1
        [Middle] = 2
        [Bottom] = 3
    End Enum

    Public Enum HAlign
        [Default] = 0
        [Left] = 1
        [Center] = 2
        [Right] = 3
    End Enum

    Public Enum TextRenderingMode
        [GDI] = 0
        [GDIPlus] = 1
    End Enum

    Public Enum ScaleImage
        [None] = 0
    End Enum

End Namespace

Namespace Infragistics.Win.Misc

    Public Enum GroupBoxBorderStyle
        [None] = 0
        [RectangularSolid] = 1
        [Etched] = 2
    End Enum

    Public Enum GroupBoxViewStyle
        [Office2003] = 0
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinTree

    Public Enum NodeStyle
        [Standard] = 0
        [Default] = 1
        [CheckBox] = 2
    End Enum

    Public Enum SelectType
        [None] = 0
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinProgressBar

    Public Enum ProgressBarStyle
        [Continuous] = 0
    End Enum

End Namespace
