' Declares the controls of the partial form class frmHtsB06x23, which inherits frmHtsTreePageBase:
' labels, numeric editors, date editors, a multi-line text box and line shapes. The file holds no
' logic and creates no instances, so each field stays Nothing until some code assigns it. Every
' field is Friend WithEvents, so code in the same assembly can reach it, and handlers declared
' with Handles on that field stay attached. Assigning a new control to a WithEvents field moves
' those handlers to the new instance. Option Strict On means code in this file needs explicit
' casts for narrowing conversions and cannot use late binding.
Option Strict On

Imports Jalnorex.Pap05.Hts.UI2025.G_Hts.Functions
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.SQL
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Utilities
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsB06x23
    Inherits frmHtsTreePageBase

#Region "画面設計ツールで追加したコントロール宣言"
    ''' <summary>
    ''' Most numeric editors come in triples that share one stem name: a label ending in 1, the
    ''' editor, then a label ending in 2. Examples are lblHojinTokizeiKojoKanogaku1,
    ''' txtHojinTokizeiKojoKanogaku and lblHojinTokizeiKojoKanogaku2. A rename has to keep all three
    ''' in step.
    ''' </summary>
    Friend WithEvents lblHojinTokizeiKojoKanogaku1 As JalnorexLabel
    Friend WithEvents txtHojinTokizeiKojoKanogaku As JalnorexNumericEditor
    Friend WithEvents lblHojinTokizeiKojoKanogaku2 As JalnorexLabel
    Friend WithEvents lblHojinTokiZeiChokaKoseigaku1 As JalnorexLabel
    Friend WithEvents txtHojinTokiZeiChokaKoseigaku As JalnorexNumericEditor
    Friend WithEvents lblHojinTokiZeiChokaKoseigaku2 As JalnorexLabel
    Friend WithEvents lblHojinTokiSpecialKojogaku1 As JalnorexLabel
    Friend WithEvents txtHojinTokiSpecialKojogaku As JalnorexNumericEditor
    Friend WithEvents lblHojinTokiSpecialKojogaku2 As JalnorexLabel
    ''' <summary>
    ''' This suffix-1 label is the only one among these fields with no editor or suffix-2 label of
    ''' the same stem.
    ''' </summary>
    Friend WithEvents lblHojinZenkiSashihikiKijunzangaku1 As JalnorexLabel
    Friend WithEvents lblHojinZenkiKurikoshiKojoLimitgaku1 As JalnorexLabel
    Friend WithEvents txtHojinZenkiKurikoshiKojoLimitgaku As JalnorexNumericEditor
    Friend WithEvents lblHojinZenkiKurikoshiKojoLimitgaku2 As JalnorexLabel
    Friend WithEvents lblHojinZenkiTokikurikoshiKojoKanogaku1 As JalnorexLabel
    Friend WithEvents txtHojinZenkiTokikurikoshiKojoKanogaku As JalnorexNumericEditor
    Friend WithEvents lblHojinZenkiTokikurikoshiKojoKanogaku2 As JalnorexLabel
    Friend WithEvents lblHojinZenkiZeiChokaKoseigaku1 As JalnorexLabel
    Friend WithEvents txtHojinZenkiZeiChokaKoseigaku As JalnorexNumericEditor
    Friend WithEvents lblHojinZenkiZeiChokaKoseigaku2 As JalnorexLabel
    Friend WithEvents lblHojinZenkiSpecialKojogaku1 As JalnorexLabel
    Friend WithEvents txtHojinZenkiSpecialKojogaku As JalnorexNumericEditor
    Friend WithEvents lblHojinZenkiSpecialKojogaku2 As JalnorexLabel
    Friend WithEvents lblHojinSpecialKojogaku1 As JalnorexLabel
    Friend WithEvents txtHojinSpecialKojogaku As JalnorexNumericEditor
    Friend WithEvents lblHojinSpecialKojogaku2 As JalnorexLabel
    ''' <summary>
    ''' These three labels share the Yokuki1 prefix but head the column groups that the Yokuki1 and
    ''' Yokuki2 editor rows below fill in.
    ''' </summary>
    Friend WithEvents lblYokuki1JigyoNendo1 As JalnorexLabel
    Friend WithEvents lblYokuki1ZenkiKurikoshigaku1 As JalnorexLabel
    Friend WithEvents lblYokuki1TokiKojoKanogaku As JalnorexLabel
    ''' <summary>
    ''' The Yokuki1 row pairs a From and To JalnorexDateTimeEditor3 with two amount editors. The
    ''' Yokuki2 row below repeats that pattern and adds a YokukiKurikoshigakuSoto editor and a
    ''' YokukiKurikoshigaku editor.
    ''' </summary>
    Friend WithEvents txtYokuki1JigyoNendoFrom As JalnorexDateTimeEditor3
    Friend WithEvents txtYokuki1JigyoNendoTo As JalnorexDateTimeEditor3
    Friend WithEvents txtYokuki1ZenkiKurikoshigaku As JalnorexNumericEditor
    Friend WithEvents txtYokuki1TokiKojoKanogaku As JalnorexNumericEditor
    Friend WithEvents txtYokuki2JigyoNendoFrom As JalnorexDateTimeEditor3
    Friend WithEvents txtYokuki2JigyoNendoTo As JalnorexDateTimeEditor3
    Friend WithEvents txtYokuki2ZenkiKurikoshigaku As JalnorexNumericEditor
    Friend WithEvents txtYokuki2TokiKojoKanogaku As JalnorexNumericEditor
    Friend WithEvents txtYokuki2YokukiKurikoshigakuSoto As JalnorexNumericEditor
    Friend WithEvents txtYokuki2YokukiKurikoshigaku As JalnorexNumericEditor
    ''' <summary>
    ''' The SubTotal, Toki and Total editors follow the column stems of the Yokuki rows, so a column
    ''' added to those rows would need matching fields here.
    ''' </summary>
    Friend WithEvents txtYokukiSubTotalZenkiKurikoshigaku As JalnorexNumericEditor
    Friend WithEvents txtYokukiSubTotaYokukiKurikoshigaku As JalnorexNumericEditor
    Friend WithEvents txtYokukiTokiZenkiKurikoshigaku As JalnorexNumericEditor
    Friend WithEvents txtYokukiTokiTokiKojoKanogaku As JalnorexNumericEditor
    Friend WithEvents txtYokukiTokiYokukiKurikoshigakuSoto As JalnorexNumericEditor
    Friend WithEvents txtYokukiTokiYokukiKurikoshigaku As JalnorexNumericEditor
    Friend WithEvents txtYokukiTotalYokukiKurikoshigaku As JalnorexNumericEditor
    ''' <summary>
    ''' lblSetsubiGaiyo captions the multi-line free-text box txtSetsubiGaiyo, the only text input
    ''' among these fields.
    ''' </summary>
    Friend WithEvents lblSetsubiGaiyo As JalnorexLabel
    Friend WithEvents txtSetsubiGaiyo As JalnorexMultiLineTextBox
    ''' <summary>
    ''' The JalnorexLine fields are numbered shapes whose names say nothing of their position, so a
    ''' line can only be found by its field name.
    ''' </summary>
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine26 As JalnorexLine
    Friend WithEvents JalnorexLine21 As JalnorexLine
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine25 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine24 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents JalnorexLine19 As JalnorexLine
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine38 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    ''' <summary>
    ''' These two labels stand alone, with no editor of the same stem.
    ''' </summary>
    Friend WithEvents lblHojinTokiKojoLimit6 As JalnorexLabel
    Friend WithEvents lblHojinTokiKojoLimit7 As JalnorexLabel
#End Region

End Class
