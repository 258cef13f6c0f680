Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    Friend WithEvents txtMinoTodofukenKakutei As JalnorexResultNumericEditor
    Friend WithEvents txtMinoShityosonChukan As JalnorexResultNumericEditor
    Friend WithEvents txtMinoShityosonKakutei As JalnorexResultNumericEditor
    Friend WithEvents JalnorexPanel1 As JalnorexPanel
    Friend WithEvents JalnorexLine54 As JalnorexLine
    Friend WithEvents JalnorexLine55 As JalnorexLine
    Friend WithEvents JalnorexLine56 As JalnorexLine
    Friend WithEvents JalnorexLine57 As JalnorexLine
    Friend WithEvents JalnorexLine58 As JalnorexLine
    Friend WithEvents JalnorexLine59 As JalnorexLine
    Friend WithEvents JalnorexLine60 As JalnorexLine
    Friend WithEvents JalnorexLine61 As JalnorexLine
    Friend WithEvents JalnorexLine62 As JalnorexLine
    Friend WithEvents JalnorexLine63 As JalnorexLine
    Friend WithEvents JalnorexLine64 As JalnorexLine
    Friend WithEvents JalnorexLine65 As JalnorexLine
    Friend WithEvents txtKurikoshiSoneki3Uchi As JalnorexNumericEditor
    Friend WithEvents txtKurikoshiSoneki4Uchi As JalnorexNumericEditor
    Friend WithEvents lblKurikoshiSoneki4Uchi As JalnorexLabel
    Friend WithEvents lblKurikoshiSoneki3Uchi As JalnorexLabel
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents shtRiekiTsumitateKeisanMeisaisho As JalnorexSheetEx
    Friend WithEvents txtShihonShusshikin4 As JalnorexResultNumericEditor
    Friend WithEvents lblMinoHojinzei4 As JalnorexLabel
    Friend WithEvents lblMiBaraiTsusanZei2 As JalnorexLabel
    Friend WithEvents lblMiBaraiTsusanZei1 As JalnorexLabel
    Friend WithEvents lblMiBaraiTsusanKakutei As JalnorexLabel
    Friend WithEvents lblMiBaraiTsusanChukan As JalnorexLabel
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents lblMibaraiTsusanZeiNo As JalnorexLabel
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents lblMiBaraiTsusanZei3 As JalnorexLabel
    Friend WithEvents btnReCalc As JalnorexButton
    Friend WithEvents lblMinoHojinzei5 As JalnorexLabel
End Class
