' Declares, as Friend WithEvents fields, the controls of a form page that inherits
' frmHtsTreePageBase: line controls, plain and transparent labels, and numeric editors.
Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses,
    ''' and assigning a new instance to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents JalnorexLine230 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine228 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine231 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine144 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine145 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine147 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Friend access makes each control reachable from any code in the same assembly, not only from
    ''' this form.
    ''' </summary>
    Friend WithEvents lbllaw72_2_1_1b As Framework.UI.JalnorexLabel
    Friend WithEvents lbllaw72_2_1_3b As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari400UnderKazeiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari800Over2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD1Shotokuwari4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD1Shotokuwari2 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Of these four editors, only txtForeignHojinKojoGaku is a JalnorexResultNumericEditor; the
    ''' other three are JalnorexNumericEditor.
    ''' </summary>
    Friend WithEvents txtNofuHojinZeiwariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasoKeiriHojinZeiwariKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtForeignHojinKojoGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSozeiHojinZeiwariKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoZeiTotal7 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtD1ShotokuwariZeiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTotalChihohojin8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalChihohojin7 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The three lblSashihiki fields mix types: the first and third are transparent labels, and the
    ''' middle one is a plain label.
    ''' </summary>
    Friend WithEvents lblSashihiki2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihiki3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki4 As Framework.UI.JalnorexTransparentLabel

End Class
