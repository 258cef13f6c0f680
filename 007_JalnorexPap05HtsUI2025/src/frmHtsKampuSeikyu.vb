' Partial form class, derived from frmHtsTreePageBase, that declares the controls and private
' state this page works with. The controls are a run of JalnorexLine controls, plus result
' editors, a plain text editor, a masked edit and labels for names, a reference number and a
' representative's zip code and address, with a button beside the zip field. Every control field
' is Friend WithEvents, so handlers that name a control in a Handles clause attach through these
' fields and follow any reassignment. Next to the controls sit a string constant and two Boolean
' flags, and each new form instance starts with both flags False.
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Partial Public Class frmHtsKampuSeikyu
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The line controls run from JalnorexLine1 to JalnorexLine49 with no gaps. These are
    ''' WithEvents fields, so assigning a new instance to one unhooks its Handles-based handlers
    ''' from the old control and hooks them to the new one.
    ''' </summary>
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLine47 is declared before 45 and 46, so the number in a name does not give its place
    ''' in this list.
    ''' </summary>
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The tax office and company names use JalnorexResultTextEditor, while the reference number on
    ''' the next line uses JalnorexTextEditor. They are different types, so code written against one
    ''' cannot take the other without a cast.
    ''' </summary>
    Friend WithEvents txtZeimushoName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtSeiriNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblZeimushocho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblNozeichi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSeiriNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRenketsuSeiriNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoShumokuName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblJigyoShumokuName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Address2 is declared before Address1, so, as with the line controls, the order of
    ''' declaration does not follow the trailing numbers.
    ''' </summary>
    Friend WithEvents txtDaihyoshaAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtDaihyoshaAddress1 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' Being WithEvents, this button's click can be wired through a Handles clause on this field,
    ''' and replacing the instance moves that wiring to the new button.
    ''' </summary>
    Friend WithEvents btnDaihyoshaAddressFromZip As Jalnorex.Pap05.Framework.UI.JalnorexButton
    ''' <summary>
    ''' This is the only JalnorexResultMaskedEdit in the list, while the fields around it are text
    ''' editors, so code that loops over the representative's fields as one editor type has to treat
    ''' this one separately.
    ''' </summary>
    Friend WithEvents txtDaihyoshaZip As Jalnorex.Pap05.Framework.UI.JalnorexResultMaskedEdit
    Friend WithEvents lblDaihyoshaZip As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblDaihyoshaAddress As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtDaihyoshaName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' Both the name and the furigana fields share the JalnorexResultTextEditor type, so the same
    ''' code can read or fill either without a cast.
    ''' </summary>
    Friend WithEvents txtDaihyoshaFurigana As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor

    ''' <summary>
    ''' A String constant, so comparisons with it are text comparisons: an Integer 1 or the text "
    ''' 1" will not equal it unless converted or trimmed first.
    ''' </summary>
    Private Const ShinkokuKbnShusei As String = "1"

    ''' <summary>Flag of OverWrite Confirm at FirstSet Process</summary>
    Private isOverWriteFirstSet As Boolean

    ''' <summary>Flag of OverWrite Confirm at CheckedChanged process</summary>
    Private overWriteCheckedChangedFlag As Boolean

End Class
