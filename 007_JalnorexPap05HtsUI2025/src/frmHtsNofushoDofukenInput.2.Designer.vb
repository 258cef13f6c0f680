Partial Class frmHtsNofushoDofukenInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2

#Region "Windows フォーム デザイナで必要です。"
    Friend WithEvents txtShimei As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor

    Friend WithEvents txtAddress1 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor

    Friend WithEvents txtAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor

    Friend WithEvents txtNofushoFromNoki As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2

    Friend WithEvents txtNofushoToNoki As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2

    Friend WithEvents lblZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents txtNofushoNofushoNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor

    Friend WithEvents txtTel As Jalnorex.Pap05.Framework.UI.JalnorexTelEditor

#End Region

End Class
