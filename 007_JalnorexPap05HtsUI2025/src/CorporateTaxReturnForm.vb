' Declares the controls of form frmHtsB01, which inherits frmHtsTreePageBase and carries the
' ClassVersion and DesignerGenerated attributes. Each control is a Friend WithEvents field, so
' handlers can attach to its events through Handles clauses and any code in the same assembly can
' reach it by name. The fields are labels, line controls, numeric, text, check and combo editors,
' and one button, btnReCalc. Two string constants and two private string fields follow the
' controls.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.Input

<ClassVersion("11.4.2")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Editors come in two kinds of type: Result types, such as this JalnorexResultNumericEditor
    ''' and txtJimushoName, and plain input types, such as txtHojinNumber and
    ''' txtChihoForeignShotokuKojoGaku. Code that picks controls by type treats the two groups
    ''' separately.
    ''' </summary>
    Friend WithEvents txtChihoChukanHojinZei As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The phone number uses its own editor type, JalnorexTelEditor. Loops over text or numeric
    ''' editors will not reach it.
    ''' </summary>
    Friend WithEvents txtTel As Framework.UI.JalnorexTelEditor
    ''' <summary>
    ''' The numbers on the JalnorexLine fields are not contiguous and do not follow declaration
    ''' order, so they cannot be used to find a neighbouring line control.
    ''' </summary>
    Friend WithEvents JalnorexLine139 As Framework.UI.JalnorexLine
    Friend WithEvents lblHojinNumber As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNumber As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtJimushoName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblKazeiRyuhoZei_2_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiRyuhoGaku_2_2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This check editor and its label, lblChihoHojinzeiKisaiFuyoKbn, differ in kind: the label is
    ''' a JalnorexTransparentLabel, not a JalnorexLabel.
    ''' </summary>
    Friend WithEvents chkChihoHojinzeiKisaiFuyoKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLine140 As Framework.UI.JalnorexLine
    Friend WithEvents lblForeignShotokuKojoGaku_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblForeignShotokuKojoGaku_1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine142 As Framework.UI.JalnorexLine
    Friend WithEvents lblForeignShotokuKojoGaku_3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoShuseiNofuZeiTenki_2_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShuseiNofuZeiTenki_2_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtChihoForeignShotokuKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblChihoForeignShotokuKojoGaku_3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine71 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihoForeignShotokuKojoGaku_2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtChihoKasoKeiriKojoZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblChihoForeignShotokuKojoGaku_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoKasoKeiriKojoZei_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoKasoKeiriKojoZei_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoForeignShotokuKojoGaku_4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoKasoKeiriKojoZei_3 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKasoKeiriKojoZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtForeignShotokuKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKasoKeiriKojoZei_1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents lblKasoKeiriKojoZei_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblForeignShotokuKojoGaku_4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKasoKeiriKojoZei_3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoHojinzeiKisaiFuyoKbn As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' These Calc labels and lblShinkokuKampuGaku2 are JalnorexTransparentLabel as well. A loop
    ''' over JalnorexLabel controls reaches none of the four unless the transparent type derives
    ''' from it.
    ''' </summary>
    Friend WithEvents lblCalcShinkokushoChihoHojinZeigaku As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine145 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine109 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents lblCalcShinkokushoHojinZeigaku As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHojinZeiSpecialKojo_2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtYokukiKurikoshiKesson As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblChihoZeiKojoChokaGaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine91 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihoZeiKojoChokaGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoChukanNofuGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoChukanNofuGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoForeignZeiKampuZei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoForeignZeiKampuZei1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine155 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine147 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihoForeignZeiKampuZeiNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoChukanNofuGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKampuGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtChihoChukanNofuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihoForeignZeiKampuZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZeiKojoChokaGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShuseiNofuZeiTenki_0 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoShuseiNofuZeiTenki_0 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEtaxKampukinTuchiKbn As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Unlike chkChihoHojinzeiKisaiFuyoKbn, this check editor's label, lblEtaxKampukinTuchiKbn, is
    ''' a plain JalnorexLabel.
    ''' </summary>
    Friend WithEvents chkEtaxKampukinTuchiKbn As Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' This is the only combo editor declared here.
    ''' </summary>
    Friend WithEvents cboKampuKinyuYokinName As Framework.UI.JalnorexComboEditor
    Friend WithEvents txtChihoKijunHojinZei As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' btnReCalc is the only button declared here, and WithEvents lets a Handles clause bind its
    ''' Click event.
    ''' </summary>
    Friend WithEvents btnReCalc As Framework.UI.JalnorexButton

    ''' <summary>
    ''' The two constants are distinct string codes for the two combo choices. Comparisons should
    ''' use these constants rather than the literals "0" and "1", so that every check stays in step
    ''' with them.
    ''' </summary>
    Private Const Zeirishiho30Jo33Jo2ComboValueNashi As String = "0"
    Private Const Zeirishiho30Jo33Jo2ComboValueAri As String = "1"

    ''' <summary>
    ''' Neither field has an initializer, so each holds Nothing rather than an empty string until
    ''' code assigns it. Any read before that assignment must allow for Nothing.
    ''' </summary>
    Private m_FuriganaHojinNameTemp As String
    Private m_FuriganaDaihyoshaTemp As String

End Class
