' Declares the controls of a list form built on frmHtsNoufuListTreePageBase: a title label, six
' amount labels, JalnorexLine separators, and JalnorexNumericEditor fields named by a stem plus a
' column suffix. No logic runs here. Each field is Friend and WithEvents, so code in the same
' assembly can reach it and Handles clauses in any part of this partial class can bind to its
' events. A field is Nothing until assigned, so handlers attach and reads succeed only after
' assignment; reassigning a WithEvents field moves its handlers to the new object.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

<ClassVersion("11.4.3")>
Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    ''' <summary>
    ''' lblTitle and the amount labels down to lblNenzeigaku are separate fields, not an array, so
    ''' code that sets their text must name each one.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblRaikiYoteiNofugaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiNofugaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblMikomiNofugaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuNoufugaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblTyukanNofugaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNenzeigaku As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The JalnorexLine numbers are not declared in order and skip values such as 13, 17, 19, 27
    ''' and 71 to 73. Refer to each line by its field name. A name built from a counter will miss
    ''' some lines or name a field that does not exist.
    ''' </summary>
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblEn1 is a JalnorexLabel even though it sits among the JalnorexLine fields, so grouping
    ''' fields by their place in this list would file it with the separators.
    ''' </summary>
    Friend WithEvents lblEn1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Each editor name is a stem plus a column suffix, and some columns split into _1 and _2
    ''' halves. For example, txtShityosonminzei has 1, 2, 3_1, 3_2, 4, 5_1 and 5_2 but no 6, so a
    ''' built name such as txtShityosonminzei6 matches no field.
    ''' </summary>
    Friend WithEvents txtShityosonminzei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonminzei3_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonminzei3_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonminzei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonminzei1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShityosonminzei As Framework.UI.JalnorexLabel
    Friend WithEvents txtShityosonminzei5_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonminzei5_1 As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtShityosonKintoWarigaku and txtShityosonHojinzeiWarigaku use whole-number suffixes only,
    ''' each with 1, 2, 3 and 6 and no 4 or 5. A loop over columns 1 to 6 must therefore check each
    ''' name before use.
    ''' </summary>
    Friend WithEvents txtShityosonKintoWarigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonHojinzeiWarigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonKintoWarigaku3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonKintoWarigaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonKintoWarigaku1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShityosonKintoWarigaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtShityosonHojinzeiWarigaku3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonHojinzeiWarigaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShityosonHojinzeiWarigaku1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShityosonHojinzeiWarigaku As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtJigyozeiDofukenminzeiKei has no column 5, and its column 6 exists only as 6_2, while
    ''' txtDofukenminzeiKei has an unsplit 6. Code that pairs these two stems column by column must
    ''' handle each suffix set separately.
    ''' </summary>
    Friend WithEvents txtJigyozeiDofukenminzeiKei6_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiDofukenminzeiKei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiDofukenminzeiKei3_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiDofukenminzeiKei3_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiDofukenminzeiKei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiDofukenminzeiKei1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenminzeiKei6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenminzeiKei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenminzeiKei3_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenminzeiKei3_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenminzeiKei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenminzeiKei1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDofukenminzeiKei As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' With 5_1 and 5_2, txtDofukenminzeiKei has the most columns of any stem here: 1, 2, 3_1, 3_2,
    ''' 4, 5_1, 5_2 and 6.
    ''' </summary>
    Friend WithEvents txtDofukenminzeiKei5_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenminzeiKei5_1 As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtDofukenKintoWarigaku4 and txtDofukenHojinzeiWarigaku6 are the only fields with their
    ''' stems, each covering a single column.
    ''' </summary>
    Friend WithEvents txtDofukenKintoWarigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenHojinzeiWarigaku6 As Framework.UI.JalnorexNumericEditor

#Region "メンバー変数"

#End Region

End Class
