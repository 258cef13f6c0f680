' Declares the controls of a form page that inherits frmHtsShinkokushoYoteiInputTreePageBase,
' followed by a few private constants and fields that keep values between events. Every control is
' a Friend WithEvents field, so handlers elsewhere in this partial class can bind to it with
' Handles clauses, and other code in the same assembly can reach the control directly. The
' DesignerGenerated attribute marks the class as one the Windows Forms designer maintains, so
' control declarations here may be regenerated when the layout is edited. The constants and the
' non-control fields sit after the controls and hold state shared by the form's methods.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblHeadKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadSeiri As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHeadSeiri As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHeadJimusho As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHeadHojinNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHeadShinkokuKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHeadAddress As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHeadTel As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShinkoku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtBikou is a JalnorexMultiLineTextBox, like txtHojinNozeichiAddress2, not the single-line
    ''' JalnorexTextEditor used by the header text fields, so code that reads or fills text fields
    ''' by editor type must treat these two separately.
    ''' </summary>
    Friend WithEvents txtBikou As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents lblZenTsukisu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKanyozeirishiTel As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadHasshinYMD As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadTsushinHidukeIn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKakuninIn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine173 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine183 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblPlate2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These use JalnorexDateTimeEditor3, a different type from the JalnorexDateTimeEditor used for
    ''' txtFromDate, txtToDate, txtShinkokuFromDate and txtShinkokuToDate. Code that handles all the
    ''' date fields alike cannot treat them as one editor type unless the two are related.
    ''' </summary>
    Friend WithEvents txtZennendoFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZennendoTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtEltaxTeishutsusaki As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblEltaxTeishutsusaki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYoteiShinkokuZeigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents pnlScroll As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents ZeimuJimushoGuide As Jalnorex.Pap05.Framework.UI.JalnorexGuide
    Friend WithEvents lblFormTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents cboToDoFuKen As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents ldlToDoFuKenSerect As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine66 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine70 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine71 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine73 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTsusanOyaHoujinJigyoNendo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanOyaHoujinJigyoNendo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine74 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The Warigaku fields here and at 65, 70 and 71 are JalnorexResultNumericEditor, while the
    ''' ZenTsukisu fields at 66 to 69 are JalnorexNumericEditor. Code that loops over the D1 and D3
    ''' numeric fields cannot assume one editor type for the whole group.
    ''' </summary>
    Friend WithEvents txtD3ShihonWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3FukakachiWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ShihonWarigakuZenTsukisu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiWarigakuZenTsukisu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShihonWarigakuZenTsukisu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiWarigakuZenTsukisu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShihonWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1FukakachiWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtHojinNozeichiAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents btnShozichiTeisei As Jalnorex.Pap05.Framework.UI.JalnorexButton

    ''' <summary>
    ''' Private Const, so the title is fixed at compile time and visible only inside this class, and
    ''' every use in the class shares this one value.
    ''' </summary>
    Private Const KomosakiBankGuideTitle As String = "提出先"
    ''' <summary>
    ''' Held as a String, not a number, so any comparison against it is a text comparison: a value
    ''' of "0102" would not equal it, although both parse to 102.
    ''' </summary>
    Private Const ZeimokuKbn As String = "102"
    ''' <summary>
    ''' Declared without WithEvents, so Handles clauses cannot bind to this observer's events. It is
    ''' Nothing until some code assigns it, and any member call made before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private guiTeishutsusakiObserver As HtsGuideObserver
    ''' <summary>
    ''' Dim at class level makes this a private field. As an Integer it reads 0 until first
    ''' assigned, and that cannot be told apart from a stored index of 0.
    ''' </summary>
    Dim PreIndex As Integer
    ''' <summary>
    ''' Private field that holds the default value of teishutsusakiType until code assigns a
    ''' selection to it.
    ''' </summary>
    Dim selectedTeishutsusaki As teishutsusakiType
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string, so a check for "" alone does not
    ''' detect that no value has been stored yet.
    ''' </summary>
    Dim TmpFurigana As String
End Class
