' Declares the controls of one form page as Friend WithEvents fields. The fields fall into three
' kinds: numeric editors that hold amounts, plain and transparent labels that caption and number
' the rows, and line controls that draw the ruled grid. Each field is an instance member of the
' partial class, so every part of the class can reach it. Because the fields are WithEvents, any
' Handles clause on one of them in this class follows whatever control is currently assigned to
' it.
Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Reassigning a WithEvents field detaches the Handles-bound handlers from the old control and
    ''' attaches them to the new one. A field that is Nothing raises no events.
    ''' </summary>
    Friend WithEvents txtD1NofuJigyoZeiShotokuwariGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblD1NofuJigyoZeiShihonGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1NofuJigyoZeiShunyuGaku As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lblNo fields are all JalnorexTransparentLabel. Code that walks them by type will not
    ''' also pick up the plain JalnorexLabel captions.
    ''' </summary>
    Friend WithEvents lblNo56 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo55 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The line fields are numbered without a pattern and out of order. The order of field
    ''' declarations has no effect on layout, so the number cannot be used to find a line's place on
    ''' the form.
    ''' </summary>
    Friend WithEvents JalnorexLine166 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine169 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine170 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine142 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine171 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine184 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Paired labels with the same base name mix JalnorexTransparentLabel and JalnorexLabel.
    ''' Changing one part's type therefore requires checking every other place that assigns or casts
    ''' that field.
    ''' </summary>
    Friend WithEvents lblKingaku53Chukan1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku53Chukan2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtD3NofuJigyoZeiShotokuwariGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblD3NofuJigyoZeiShotokuwariGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiShihonGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiShunyuGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiFukakachiGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo57 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo58 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo59 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo60 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' This is the only editor for this pair of rows. lblD3NofuJigyoZeiShihonGaku and
    ''' lblD3NofuJigyoZeiFukakachiGaku have no editor declared alongside them here.
    ''' </summary>
    Friend WithEvents txtD3NofuJigyoZeiShunyuGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine185 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine186 As Framework.UI.JalnorexLine
    Friend WithEvents lblNofuJigyoZeiMikomiGaku1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTekiyo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo61 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' This and the editors after it are declared as JalnorexNumericEditor rather than the
    ''' JalnorexResultNumericEditor used for the D1 and D3 amounts. The two types cannot be swapped
    ''' in an assignment unless one derives from the other.
    ''' </summary>
    Friend WithEvents txtNofuJigyoZeiMikomiGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The four lblSashihikiJigyoZei parts alternate between JalnorexLabel and
    ''' JalnorexTransparentLabel, with odd numbers plain and even numbers transparent.
    ''' </summary>
    Friend WithEvents lblSashihikiJigyoZei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiJigyoZei2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiJigyoZei3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiJigyoZei4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtSashihikiJigyoZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo62 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiHyojun2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine216 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine187 As Framework.UI.JalnorexLine
    Friend WithEvents lblShotokuwariKazei2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine189 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo63 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine190 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine191 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine193 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblPct64 and lblPct66 are plain labels, while the lblNo labels next to them are transparent.
    ''' Because of this, a type-based sweep over the labels splits the row captions from the
    ''' percentage captions.
    ''' </summary>
    Friend WithEvents lblPct64 As Framework.UI.JalnorexLabel
    Friend WithEvents txtShotokuwariKazei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShotokuwariZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo64 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo65 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblPct66 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Kazei and Zeigaku editors come in matched pairs here and at
    ''' txtShotokuwariKazei/txtShotokuwariZeigaku. Adding a row means declaring both fields of the
    ''' pair.
    ''' </summary>
    Friend WithEvents txtShunyuwariKazei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShunyuwariZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine195 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The lblTotalChihohojin suffixes are declared in the order 1, 2, 4, 6, 5, 3. Odd-numbered
    ''' parts are JalnorexLabel and even-numbered parts are JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblTotalChihohojin1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalChihohojin2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotalChihohojin4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotalChihohojin6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotalChihohojin5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalChihohojin3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine196 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine197 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine198 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo66 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The editor name is spelled Chihohoujin, while its labels use Chihohojin. A search by the
    ''' label prefix will not find this field.
    ''' </summary>
    Friend WithEvents txtTotalChihohoujin As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine229 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine199 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine200 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo67 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtKasoukeiriKojogaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblSashihikiTokubetsuZeiGaku starts at part 2 in this class, and parts 2 and 4 are
    ''' transparent while part 3 is plain.
    ''' </summary>
    Friend WithEvents lblSashihikiTokubetsuZeiGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo68 As Framework.UI.JalnorexTransparentLabel
End Class
End Namespace
