Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region " Windows フォーム デザイナーで生成されたコード "

    Friend WithEvents txtJimushoShozaichi1 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtJimushoMeisho1 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblNofuShichosonZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuHojinZeiWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiHojinZeiWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYoteiShinkokuZeigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJimushoTsukisu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiteiToshiCalc8 As System.Windows.Forms.Label
    Friend WithEvents lblShiteiToshiCalc7 As System.Windows.Forms.Label
    Friend WithEvents lblShiteiToshiCalc6 As System.Windows.Forms.Label
    Friend WithEvents lblShiteiToshiCalc5 As System.Windows.Forms.Label
    Friend WithEvents lblShiteiToshiCalc4 As System.Windows.Forms.Label
    Friend WithEvents lblShiteiToshiCalc3 As System.Windows.Forms.Label
    Friend WithEvents lblShiteiToshiCalc2 As System.Windows.Forms.Label
    Friend WithEvents txtHo15Jo4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHo15Jo4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKikan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiteiToshiCalc1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShiteiKintoWarigaku9 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiKintoWarigaku8 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShiteiKintoWarigaku7 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShiteiKintoWarigaku6 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShiteiKintoWarigaku5 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShiteiKintoWarigaku4 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShiteiKintoWarigaku3 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShiteiKintoWarigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShiteiJugyoshaSu9 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiJugyoshaSu8 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiJugyoshaSu7 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiJugyoshaSu6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiJugyoshaSu5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiJugyoshaSu4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiJugyoshaSu3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiJugyoshaSu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiTsukisu9 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiTsukisu8 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiTsukisu7 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiteiTsukisu6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
#End Region
End Class
