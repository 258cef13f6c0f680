#Region "Imports定義"

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
<ClassVersionAttribute("11.4.0")>
Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblChihoKojoGakuNo As JalnorexLabel
    Friend WithEvents lblChihoKojoGaku2 As JalnorexLabel
    Friend WithEvents lblChihoKojoGaku1 As JalnorexLabel
    Friend WithEvents lblKojoKingaku1 As JalnorexLabel
    Friend WithEvents lblKojoKingakuNo As JalnorexLabel
    Friend WithEvents lblHojinToshoShinkokuKojoGaku2 As JalnorexLabel
    Friend WithEvents lblHojinToshoShinkokuKojoGaku1 As JalnorexLabel
    Friend WithEvents lblSenpakuSonkinSannyugakuNo As JalnorexLabel
    Friend WithEvents lblSenpakuSonkinSannyugaku3 As JalnorexLabel
    Friend WithEvents lblSenpakuSonkinSannyugaku2 As JalnorexLabel
    Friend WithEvents lblSenpakuSonkinSannyugaku1 As JalnorexLabel
    Friend WithEvents lblSenpakuEkikinSannyugakuNo As JalnorexLabel
    Friend WithEvents lblSenpakuEkikinSannyugaku3 As JalnorexLabel
    Friend WithEvents lblSenpakuEkikinSannyugaku2 As JalnorexLabel
    Friend WithEvents lblSenpakuEkikinSannyugaku1 As JalnorexLabel
    Friend WithEvents lblKojoKingaku2 As JalnorexLabel
    Friend WithEvents lblChihoKazeiHojinZei3 As JalnorexLabel
    ''' <summary>
    ''' These two labels are JalnorexTransparentLabel, unlike lblChihoKazeiHojinZei1 to 3. A change
    ''' of label type alters which members are available to code that sets them.
    ''' </summary>
    Friend WithEvents lblChihoKazeiHojinZei4 As JalnorexTransparentLabel
    Friend WithEvents lblChihoKazeiHojinZei5 As JalnorexTransparentLabel

#Region "クラス変数定義"
    ''' <summary>ページが非表示になる直前にページ選択イベントが発生か保持するためのフラグ</summary>
    Private m_isPageBeforeSelect As Boolean   ' フラグ

    ''' <summary>エディタ入力エラーチェック用配列</summary>
    Private m_numericEditors As JalnorexNumericEditor()
    ''' <summary>
    ''' This array is typed for JalnorexResultNumericEditor, the declared type of
    ''' txtChihoChihoHojinZei, txtTokiHojinzeigaku and txtKojoGendoCalcChoseiForeignHiKazeiShotoku.
    ''' A typed array accepts only its own type or a derived one, so an editor can sit in
    ''' m_numericEditors or here according to its declared type. Changing an editor's type can
    ''' therefore move it between the two input error checks.
    ''' </summary>
    Private m_resultNumericEditors As JalnorexResultNumericEditor()

#End Region

End Class
