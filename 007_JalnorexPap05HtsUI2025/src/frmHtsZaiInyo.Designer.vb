Partial Public Class frmHtsZaiInyo
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    Friend WithEvents shtKashidaoreKanjo As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents btnClearKashidaoreHikiateSonyu As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnClearHenpinChoseiHikiate As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnClearKosaihiKanjoKamoku As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnClearKashidaoreKanjo As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents shtKosaihiKanjoKamoku As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtKashidaoreHikiateSonyu As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents lblKomonsaki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZaiUriage As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbZaiUriage As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents cboZaiUriageInyo As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents cboZaiUriageNotInyo As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblZaiNozeiJutoKin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbZaiNozeiJutoKin As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnClearZaiNozeiJutoKin As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents dgdZaiNozeiJutoKin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtZaiNozeiJutoKin As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents cboZaiNozeiJutoKinInyo As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents cboZaiNozeiJutoKinNotInyo As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKomonsakiName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
