Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    Friend WithEvents txtChihoHojinZei3 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtChihoHojinZeiKojo3 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtChihoHojinZei2 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtChihoHojinZei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihoHojinZei1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblChihoHojinZei As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine82 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihoHojinZeiKojo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoHojinZeiKojo1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtChihoHojinZeiKojo5_1 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine81 As Framework.UI.JalnorexLine
    Friend WithEvents txtChihoHojinZeiKojo5_2 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtChihoHojinZeiKojo2 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine74 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents txtChihoHojinZeiKojo1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinzeiKei3_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents txtShohizeiTou4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTihoShohizei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShohizei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTihoShohizei6 As Framework.UI.JalnorexResultNumericEditor
End Class
