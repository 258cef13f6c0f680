' Declares the controls and state of a page form derived from frmHtsTreePageBase: panels, line
' shapes, labels, numeric editors and one multi-line text box, each in a Friend WithEvents field,
' plus two private fields. Because the fields are WithEvents, a handler declared with a Handles
' clause on one of them follows whatever instance the field holds, and assigning a new instance
' moves the handler to it. Friend access lets any code in the same assembly read or replace these
' controls directly.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Util
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Common2.Data.DB
Imports Common2.Data.DB.DBAccessor
Imports Common2.Data.System
Imports Common2.Data.ExtensionMethods
Imports Gsk.Data

<ClassVersion("11.4.0")> _
Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Private and declared without WithEvents, so unlike the control fields below no Handles
    ''' clause can bind to events of this container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The JalnorexLine fields carry numeric suffixes in no order (81, 9, 74, 73, 102, 101 and so
    ''' on), so find a line by its exact field name and never infer its place on the page from the
    ''' number.
    ''' </summary>
    Friend WithEvents pnlMain As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine81 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlRight As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine74 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine73 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine108 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The amount fields are JalnorexNumericEditor instances. Code that reads or writes values
    ''' through that type applies to all of them except txtTokiShotokuHojinZei, which is
    ''' declared with a different type.
    ''' </summary>
    Friend WithEvents txtTokiBunSogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The amounts come in suffixed series 1 to 3, and here the series is declared in order, but
    ''' that is not true of every series below, so rely on names rather than declaration order.
    ''' </summary>
    Friend WithEvents txtTokiBunSogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiBunSogaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The Tokubetsu series is declared 1, 3, 2; code that loops over controls in declaration order
    ''' would meet them in that sequence, not by suffix.
    ''' </summary>
    Friend WithEvents txtTokiBunTokubetsu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiBunTokubetsu3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiBunTokubetsu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Besides the numbered Total series, the Yokuki block also has unnumbered TotalSogakuYokuki,
    ''' TotalTokubetsuYokuki and Kurikoshi fields, all of them numeric editors like the numbered
    ''' ones.
    ''' </summary>
    Friend WithEvents txtYokukiTotalSogakuYokuki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiTotalTokubetsuYokuki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiTokubetsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiTotalSogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiTotalTokubetsu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiTotalTokubetsu3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiTotalTokubetsu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiTotalSogaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiTotalSogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' A numeric editor like the amount fields, so any code that walks JalnorexNumericEditor
    ''' controls reaches this field as well unless it filters by name.
    ''' </summary>
    Friend WithEvents txtZenkiTogaiGetsusu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaiteiKenkyuHi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiKenkyuHi2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialShokyaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiKenkyuHi1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialShokyaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKyodoShikenTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Declared as JalnorexMultiLineTextBox, not as a numeric editor, so value handling written
    ''' against JalnorexNumericEditor does not cover this field.
    ''' </summary>
    Friend WithEvents txtKenkyuNaiyo1 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtSpecialKyodoShiken1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The label fields share name stems with editor fields (lblKaiteiTotal with txtKaiteiTotal,
    ''' lblKenkyuHi with txtKenkyuHi1 and txtKenkyuHi2), but the declarations alone do not link
    ''' them; any pairing has to be made in code.
    ''' </summary>
    Friend WithEvents lblKyodoShiken As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKyodoShiken As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSpecialShikenMeisai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHeikinUriage1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' One editor with one label of the same stem; unlike the Kenkyu and Shokyaku fields there is
    ''' no suffixed series here.
    ''' </summary>
    Friend WithEvents txtKaiteiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKaiteiTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKyodoShikenTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiKurikoshiCalc As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTogaiJigyoNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenJigyoNendo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenJigyoNendo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine49 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblMaru1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine52 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtKenkyuHi1 and txtKenkyuHi2 share the single label lblKenkyuHi by stem, while
    ''' txtSashihikiKenkyuHi1 and 2 and txtKaiteiKenkyuHi have none with their stems.
    ''' </summary>
    Friend WithEvents txtKenkyuHi1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKenkyuHi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNumber33 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine53 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtKenkyuHi2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblSpecialShokyaku2 and txtSpecialShokyaku2 differ only in prefix, so a search or rename by
    ''' stem and suffix alone hits both a label and an editor.
    ''' </summary>
    Friend WithEvents lblSpecialShokyaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialShokyaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine54 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKaihatsuShokyakuHi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine56 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNumber34 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNumber35 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNumber36 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHutsuShokyaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialShokyaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialShokyaku5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Only suffix 1 is declared for these two editors, so code that builds names with a suffix 2
    ''' or 3 for them finds no field.
    ''' </summary>
    Friend WithEvents txtKaihatsuShokyakuHi1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHutsuShokyaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

#Region "Const"
#End Region
#Region "Enum"
#End Region
#Region "Field Member"
    ''' <summary>
    ''' Declared As Object, so it starts as Nothing and accepts a value of any type; arithmetic or
    ''' comparison on it needs a conversion, or late binding where Option Strict is off.
    ''' </summary>
    Private jigyoNendoTsukisu As Object
    ''' <summary>
    ''' Dim in a class body declares a Private field, so this flag is reachable only inside the
    ''' class; it starts False and stays False until code sets it.
    ''' </summary>
    Dim m_SF12KeyDown As Boolean
#End Region

End Class
