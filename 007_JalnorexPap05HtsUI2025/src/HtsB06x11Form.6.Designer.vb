Partial Class frmHtsB06x11
    Inherits frmHtsTreePageBase

    Friend WithEvents txtUriageTogaiGetsusu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRenketsuGetsusu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtUriageKin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTitle24 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtChoseiHikakuShikenGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtChoseiHikakuShikenGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtChoseiKaiteiShikenGakuKei01 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle22 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle17 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle18 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle14 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle13 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle23 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle16 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle11 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle12 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle21 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHeikinUriage As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents NumberLabel5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeikinUriage01 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaiteiUriageKei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle19 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaiteiUriageToki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle20 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
