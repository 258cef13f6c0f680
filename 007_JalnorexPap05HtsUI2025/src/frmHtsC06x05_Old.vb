' Declares part of a form class, marked as designer-generated and derived from frmHtsTreePageBase,
' that holds several label controls, a group box and a transparent label as WithEvents fields,
' along with three private state fields. Because the class is Partial, these declarations merge
' with any other Partial declarations of the same class into one type.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control below is Friend WithEvents, so any method of the class with a matching Handles
    ''' clause is wired to its events automatically, and assigning a new control to the field moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents lblKukoSeibiJumbiKinSonkinsannyu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKukoSeibiJumbiKinSonkinsannyu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaitoshiJumbiKinSonkinsannyu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lbl01ShotokuKobetsuShotoku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo3KasanBumpaiChoseiForeignGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasanBumpaiChoseiForeignGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoSonkinsannyu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoEkikinsannyu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoSonkinsannyu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoEkikinsannyu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoSonkinsannyu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoEkikinsannyu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel

    '/*==========================================================================*/
    '/* メンバー変数宣言                                                         */
    '/*==========================================================================*/

    Private nowJigyoYoshikiKbn As frmHtsC06x05_Old.strJigyoYoshikiKbn
    ''' <summary>
    ''' Like the flag after it, this Boolean starts as False because Visual Basic initializes fields
    ''' to their type's default value.
    ''' </summary>
    Private isPageAfterSelect As Boolean
    Private iscboSelectedIndexChanged As Boolean
End Class
