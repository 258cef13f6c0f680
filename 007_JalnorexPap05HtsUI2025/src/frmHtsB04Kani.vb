' Declares the controls and page state of frmHtsB04Kani, a form page derived from
' frmHtsTreePageBase. It holds a guide group box with its label, a title label, a large set of
' JalnorexLine drawing controls, several labels, four JalnorexNumericEditor inputs, two
' HtsGuideObserver references and a Boolean flag. Nothing here creates or lays out any control, so
' every field is Nothing until it is assigned. Controls are Friend WithEvents: handlers with
' Handles clauses in this class stay attached, and assigning a new instance to a field moves those
' handlers to it.
Imports Jalnorex.Pap05.Framework.Library

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' grpKoteiGuide and lblKoteiGuide are the only transparent-label/group-box pair in the class.
    ''' Renaming either breaks any Handles clause or designer assignment that refers to it by name.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The name carries a numeric suffix, but no second title label is declared in this part of the
    ''' class.
    ''' </summary>
    Friend WithEvents lblFrmTitle1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The numeric suffixes on the JalnorexLine fields are not declared in order and skip values.
    ''' Identify a line by its full name, never by position or by assuming neighbouring numbers.
    ''' </summary>
    Friend WithEvents JalnorexLine94 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine66 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine70 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine71 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine73 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine90 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine69 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblNozeiJutoKin2 is declared before lblNozeiJutoKin1. Declaration order says nothing about
    ''' display or tab order, which depend only on the properties assigned to each control.
    ''' </summary>
    Friend WithEvents lblNozeiJutoKin2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeiJutoKin1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' This is the single numeric editor among the NozeiJutoKin controls, so any value entry for
    ''' that group goes through this field.
    ''' </summary>
    Friend WithEvents txtNozeiJutoKin As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblKbn through lblShagaiRyushutsu are plain JalnorexLabel fields with no editor of their own
    ''' in this list. Whatever they show is set by assigning their properties.
    ''' </summary>
    Friend WithEvents lblKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblSogaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShobun As Framework.UI.JalnorexLabel
    Friend WithEvents lblRyuho As Framework.UI.JalnorexLabel
    Friend WithEvents lblShagaiRyushutsu As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKbnNum3, 2 and 1 are declared in descending order. As with the line controls, address
    ''' each one by its full name rather than by its position in this list.
    ''' </summary>
    Friend WithEvents lblKbnNum3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKbnNum2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKbnNum1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtTokiRiekiKessonGaku1 and txtTokiRiekiKessonGaku2 are separate editors with independent
    ''' values. Code reading both must name each field, because nothing here links or sums them.
    ''' </summary>
    Friend WithEvents txtTokiRiekiKessonGaku1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiRiekiKessonGaku2 As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblTokiRiekiKessonHaito and lblTokiRiekiKessonOther sit beside the TokiRiekiKesson editors.
    ''' Only txtTokiRiekiKessonHaito shares a suffix with one of them.
    ''' </summary>
    Friend WithEvents lblTokiRiekiKessonHaito As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiRiekiKessonOther As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiRiekiKessonHaito As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' Dim at class level makes these observers Private, and they are not WithEvents, so no Handles
    ''' clause can bind to them. Each stays Nothing until assigned, and any use before that throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim guiKomoku9Observer As HtsGuideObserver 'ガイドObserver
    ''' <summary>
    ''' The second observer has the same type and initial state as guiKomoku9Observer. The two are
    ''' distinct fields, so assigning one leaves the other unchanged.
    ''' </summary>
    Dim guiKomoku10Observer As HtsGuideObserver 'ガイドObserver

    ''' <summary>
    ''' The flag starts as False, the default for Boolean, until code in this class sets it. Being
    ''' Private, it cannot be read or changed from outside frmHtsB04Kani.
    ''' </summary>
    Private isFunctionShoriKbn As Boolean
End Class
