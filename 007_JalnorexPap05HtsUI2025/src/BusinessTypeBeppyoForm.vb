''' <summary>
''' 労働保険料算定申告書（様式第6号(5)－３の２）の入力画面を表します。
''' </summary>
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")>
Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other parts of this partial class attach to these
    ''' controls. Assigning a new instance to one of these fields moves its handlers to that
    ''' instance, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' lblKoteiGuide is the only field here typed JalnorexTransparentLabel; every other caption
    ''' field uses JalnorexLabel. Code that picks labels by type, or casts them to JalnorexLabel,
    ''' will pass over this one or fail on it, so refer to it by name. Declaring it next to
    ''' grpKoteiGuide does not make it a child of that group; in Windows Forms a parent link comes
    ''' only from adding the control to a Controls collection.
    ''' </summary>
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The JalnorexLine numbers are not contiguous and not in order. Field declaration order has no
    ''' effect at run time, so lines can be added here without renumbering the others.
    ''' </summary>
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Every JalnorexLine field has the same type and only a number in its name, so the name says
    ''' nothing about where the line sits or what it divides. Before removing one, search the other
    ''' parts of this partial class for its name, because a Handles clause or a Controls.Add call
    ''' that still names it will stop the class from compiling.
    ''' </summary>
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Numbers 1 to 58 are all taken, and the list then jumps to 100 through 103. A new line needs
    ''' an unused number, such as 59 or 104. Visual Basic names are case-insensitive, so reusing a
    ''' number, even in another letter case, gives a duplicate declaration and the class will not
    ''' compile.
    ''' </summary>
    Friend WithEvents JalnorexLine100 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The Hakensaki caption names mix spellings: Roudou in lblHakensakiRoudousyaEn and
    ''' lblHakensakiRoudoujikanJikan, but Rodo in lblHakensakiRodoTime and lblHakensakiRodoNin. A
    ''' search for one spelling misses the others, so search for both when finding or renaming these
    ''' captions.
    ''' </summary>
    Friend WithEvents lblHakensakiShiharaiEn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiRoudousyaEn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiKei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiRoudoujikanJikan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiHakenninzuNin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSubTitle2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblHakenmotoKei and lblHakensakiKei share the Kei ending, one for each side. Here and in
    ''' every txt field below, only the Hakenmoto or Hakensaki prefix tells the two sides apart.
    ''' </summary>
    Friend WithEvents lblHakenmotoKei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakenmotoJikan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakenmotoNin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This name is spelled Shiharau, but lblHakensakiShiharaiEn and the txtHakenmotoShiharaiGaku
    ''' fields use Shiharai, so a search for Shiharai alone will not find this label. If it is
    ''' renamed, every reference in the other parts of the class must be renamed with it.
    ''' </summary>
    Friend WithEvents lblHakenmotoShiharauEn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine57 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSubTitle1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine58 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHakensakiRodoTime As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiRodoNin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These caption labels have only the suffixes 1 and 2, while the txt fields in the matching
    ''' columns use 1 to 10 as row numbers. A label suffix is therefore not a row number, so don't
    ''' build a label name from a row index.
    ''' </summary>
    Friend WithEvents lblHakensakiShiharaiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiShiharaiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiRodoHoshuKyuyoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiRodoHoshuKyuyoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiAddress As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakenmotoRodoTime As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakenmotoBiko As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakenmotoRodoNin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakenmotoShiharaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakenmotoAddress As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensakiBiko As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakensaki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Each Hakenmoto column has ten fields with suffixes 1 to 10, and the suffix is the row. They
    ''' are declared out of order, so pair fields of one row by suffix, never by position in this
    ''' list.
    ''' </summary>
    Friend WithEvents txtHakenmotoRodoNin10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' In txtHakenmotoBiko2_n, the number after the underscore is the row, 1 to 10, as in the other
    ''' Hakenmoto columns.
    ''' </summary>
    Friend WithEvents txtHakenmotoBiko2_10 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    ''' <summary>
    ''' Friend access lets any code in this assembly reach these editors directly, not only this
    ''' form. Renaming or retyping one can therefore break callers outside the partial class as well
    ''' as Handles clauses inside it.
    ''' </summary>
    Friend WithEvents txtHakenmotoRodoNin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' To build a control name for row n from a string, this column needs "txtHakenmotoBiko2_"
    ''' &amp; n, while RodoNin, RodoTime and ShiharaiGaku put the number straight after the column
    ''' name, as in "txtHakenmotoRodoNin" &amp; n. The 2 in Biko2 appears in every row's name, so it
    ''' is part of the column name and not a row.
    ''' </summary>
    Friend WithEvents txtHakenmotoBiko2_9 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakenmotoRodoNin9 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoBiko2_8 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakenmotoRodoNin8 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoBiko2_7 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakenmotoRodoNin7 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' For example, RodoNin4 is declared between the row 7 and row 6 fields, and the matching
    ''' Biko2_4 comes a few lines later. A loop that takes these fields in declaration order would
    ''' visit rows out of sequence.
    ''' </summary>
    Friend WithEvents txtHakenmotoRodoNin4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoBiko2_6 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakenmotoRodoNin6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoBiko2_5 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakenmotoRodoNin5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoBiko2_4 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakenmotoBiko2_3 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakenmotoRodoNin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoBiko2_2 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakenmotoRodoNin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoBiko2_1 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    ''' <summary>
    ''' This is a caption label, even though it sits among the Hakenmoto input fields. Only the
    ''' fields whose names start with txt are JalnorexNumericEditor or JalnorexMultiLineTextBox
    ''' inputs.
    ''' </summary>
    Friend WithEvents lblHakenmotoName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHakenmoto As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Counts, hours and amounts use JalnorexNumericEditor, while names, addresses and remarks use
    ''' JalnorexMultiLineTextBox. A new field should use the same control type as the others in its
    ''' column.
    ''' </summary>
    Friend WithEvents txtHakenmotoShiharaiGaku10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The RodoTime and ShiharaiGaku fields of one row are declared next to each other, but not in
    ''' a fixed order. Rows 10 and 9 list ShiharaiGaku first, and rows 8 down to 1 list RodoTime
    ''' first, so code that pairs them must match both suffixes.
    ''' </summary>
    Friend WithEvents txtHakenmotoRodoTime10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku9 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime9 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime8 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku8 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime7 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku7 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoRodoTime1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakenmotoShiharaiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The Hakensaki side has Name, Address, RodoNin, RodoTime, ShiharaiGaku and RodoHoshuKyuyoGaku
    ''' fields for suffixes 1 to 10. Row n of that side is the set with suffix n, wherever it sits
    ''' in this list.
    ''' </summary>
    Friend WithEvents txtHakensakiRodoNin4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The Hakensaki fields here are declared from the highest suffix down: RodoNin as 4, 3, 2 and
    ''' ShiharaiGaku from 10 to 2. That is the reverse of row order, so reading them in list order
    ''' gives the rows backwards.
    ''' </summary>
    Friend WithEvents txtHakensakiRodoNin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakensakiRodoNin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakensakiShiharaiGaku10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakensakiShiharaiGaku9 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This is a Hakenmoto field, even though it is declared among Hakensaki fields. The name
    ''' prefix decides which side a field belongs to, so its position in this list tells nothing.
    ''' </summary>
    Friend WithEvents txtHakenmotoAddress1 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakensakiShiharaiGaku8 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakensakiShiharaiGaku7 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakensakiShiharaiGaku6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakensakiShiharaiGaku5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakensakiShiharaiGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHakensakiShiharaiGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Hakensaki ShiharaiGaku and RodoHoshuKyuyoGaku are both numeric editors for amounts, and they
    ''' differ only in the column part of the name. Using one in place of the other gives a wrong
    ''' amount with no type error to catch it.
    ''' </summary>
    Friend WithEvents txtHakensakiShiharaiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' RodoHoshuKyuyoGaku exists only on the Hakensaki side, so that side has one more amount
    ''' column than Hakenmoto. Code written for both sides cannot assume the same set of columns.
    ''' </summary>
    Friend WithEvents txtHakensakiRodoHoshuKyuyoGaku10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' As with ShiharaiGaku, the RodoHoshuKyuyoGaku fields are declared from the highest suffix
    ''' down, here 10, 9, 8.
    ''' </summary>
    Friend WithEvents txtHakensakiRodoHoshuKyuyoGaku9 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The fields after this one, IsRendoCheck, _currentBusinessType and isPageAfterSelect, are
    ''' plain Private fields without WithEvents. A Handles clause can bind only to WithEvents
    ''' fields, so none of them can serve as an event source for a handler.
    ''' </summary>
    Friend WithEvents txtHakensakiRodoHoshuKyuyoGaku8 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

#Region "Private Variables"

    ' 連動チェック用フラグ
    Private IsRendoCheck As Boolean

    ''' <summary>
    ''' This field has no initializer, so it holds the default value of strJigyoYoshikiKbn until
    ''' something assigns it.
    ''' </summary>
    Private _currentBusinessType As strJigyoYoshikiKbn
    ''' <summary>
    ''' This flag starts False on every new form instance. Being Private, it can be set only by code
    ''' in this class.
    ''' </summary>
    Private isPageAfterSelect As Boolean

#End Region

End Class
