Partial Class frmHtsB04
    Inherits frmHtsTreePageBase

    Friend WithEvents txtSpecialKanjokuriireSonkinSannyugakuRyuho As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine111 As Framework.UI.JalnorexLine
    Friend WithEvents lblPatentJotoSpecialKojoMinus2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPatentJotoSpecialKojoMinus1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtPatentJotoSpecialKojoSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtPatentJotoSpecialKojoShagaiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblPatentJotoSpecialKojoAsterisk As Framework.UI.JalnorexLabel
    Friend WithEvents lblPatentJotoSpecialKojo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPatentJotoSpecialKojo1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine112 As Framework.UI.JalnorexLine
    Friend WithEvents btnReCalc As Framework.UI.JalnorexButton
    Friend WithEvents lblKasanHojinZei1_1 As Framework.UI.JalnorexLabel
End Class
