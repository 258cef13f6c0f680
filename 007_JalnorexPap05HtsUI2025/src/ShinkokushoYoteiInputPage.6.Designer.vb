Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents lblHeadZenKimatsuKobetsuShihonKingaku1 As JalnorexLabel
    Friend WithEvents lblHeadZenKimatsuShihonKingaku2 As JalnorexLabel
    Friend WithEvents lblHeadZenKimatsuKobetsuShihonKingaku2 As JalnorexLabel
    Friend WithEvents lblShitoHitokuKin2 As JalnorexLabel
    Friend WithEvents JalnorexLine90 As JalnorexLine
    Friend WithEvents lblHojinzeiWarigaku1 As JalnorexLabel
    Friend WithEvents lblTitle As JalnorexLabel
    Friend WithEvents lblBunbo1 As JalnorexLabel
    Friend WithEvents txtZenJigyoNendoTsuki As JalnorexNumericEditor
    Friend WithEvents JalnorexLine95 As JalnorexLine
    Friend WithEvents lblBunshi1 As JalnorexLabel
    Friend WithEvents lblKakko2 As JalnorexLabel
    Friend WithEvents lblHojinzeiMeisai As JalnorexLabel
    Friend WithEvents lblZenJigyouNendoKikan As JalnorexLabel
    Friend WithEvents lblTitle2 As JalnorexLabel
    Friend WithEvents txtZenJigyoNendoTo As JalnorexDateTimeEditor3
    Friend WithEvents txtZenJigyoNendoFrom As JalnorexDateTimeEditor3
    Friend WithEvents txtEltaxTeishutsusakiGuide As JalnorexTextEditor
    Friend WithEvents lblEltaxTeishutsusaki As JalnorexLabel
    Friend WithEvents txtEltaxTeishutsusaki As JalnorexTextEditor
    Friend WithEvents guiEltaxTeishutsusaki As JalnorexGuide
    Friend WithEvents picEtaxMark As JalnorexPictureBox
    Friend WithEvents txtTelNo As JalnorexTelEditor
    Friend WithEvents txtKanyoZeirishiTel As JalnorexTelEditor
End Class
