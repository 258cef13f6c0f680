Partial Class frmHtsB05x02
	Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txtHojinKakutei6 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtHojinKakuteiKimatsuMinouZeiKampu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblEn6 As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinKakuteiToukiHasseiZeiKampu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtHojinTyukan2 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents btnReCalc As Framework.UI.JalnorexButton
    Friend WithEvents lblHojinzei2 As Framework.UI.JalnorexLabel
End Class
