' Declares the controls of a form page built on frmHtsTreePageBase: numeric editors for amounts,
' multi-line text boxes for free text, and labels and line controls for layout. It also holds two
' private state fields. Every control field is Friend WithEvents, so assigning a control to one
' attaches any methods declared with a Handles clause on that field. Reassigning the field
' detaches those handlers from the old control and attaches them to the new one. Each field is
' Nothing until assigned, so code that reads a control must run only after the control has been
' created and stored.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Typed as IContainer so non-visual components can be grouped under the form; it stays Nothing
    ''' until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Numeric editors such as this one take the amounts on the page; being Friend, they can be
    ''' read or set by any code in the same assembly, not only by this page.
    ''' </summary>
    Friend WithEvents txtShakaiHokenSeninHoken As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Each numbered JalnorexLine field is a separate control. The numbers have gaps (41 to 48, 56,
    ''' 65, 75 to 81), so a number does not tell how many lines exist or where a line sits.
    ''' </summary>
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents lblShakaiHokenKoreishaIryoKakuho1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtShakaiHokenKoreishaIryoKakuho As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents lblShakaiHokenKokuminKenkoHoken As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenKenkoHoken As Framework.UI.JalnorexLabel
    Friend WithEvents txtShakaiHokenKokuminKenkoHoken As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShakaiHokenKenkoHoken As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents lblIryoShunyuKingaku As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents lblTani1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Label names ending in 1, 2 or 3 are distinct controls; sharing a stem does not link their
    ''' text, position or visibility anywhere in this code.
    ''' </summary>
    Friend WithEvents lblShakaiHokenGenbakuHibakushaEngo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenBoeishoShokuinKyuyo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenKoreishaIryoKakuho2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenNanbyoKanja2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenShogaishaNichijoseikatsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenShinshinSoshitsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenKansenYobo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenSeishinHoken2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenChugokuZanryuJiritsuShien3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaiHokenChugokuZanryuJiritsuShien2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This multi-line text box, like txtSonotaKomokumei1, txtSonotaKomokumei2 and
    ''' txtSonotaZigyoKomokumei, accepts free text, so its type does nothing to limit input to
    ''' amounts.
    ''' </summary>
    Friend WithEvents txtShakaiHokenKomokumei As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents lblSonotaKenkoShindanJutakuIryo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaDenwaShiyoryo2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonotaKomokumei2 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtSonotaKomokumei1 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents lblSonotaKei2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine65 As Framework.UI.JalnorexLine
    Friend WithEvents txtSonotaZigyoKei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShakaiHokenKei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSoshunyuKingaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSoshunyuKingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSoshunyuKingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine75 As Framework.UI.JalnorexLine
    Friend WithEvents lblSonotaZigyoShohinHanbai As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaJigyoShunyuKingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaJigyoShunyuKingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Framework.UI.JalnorexLine
    Friend WithEvents lblSonotaJigyoShunyuKingaku7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaJigyoShunyuKingaku6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaJigyoShunyuKingaku5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaJigyoShunyuKingaku4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaJigyoShunyuKingaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaZigyoKei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaZigyoKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonotaZigyoKomokumei As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents lblSonotaZigyoBuppinShisanKashitsuke2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaZigyoBuppinShisanKashitsuke1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaZigyoBuppinShisanKashitsuke3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Like the other numeric editors, these three are plain WithEvents fields. Replacing one at
    ''' run time moves its Handles-clause handlers to the new control and leaves the old control
    ''' unwired.
    ''' </summary>
    Friend WithEvents txtShakaiHokenKei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSoshunyuKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaKei As Framework.UI.JalnorexNumericEditor

#Region "private変数"

    ''' <summary>事業区分</summary>
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn

    ''' <summary>ページ選択後か</summary>
    Private isPageAfterSelect As Boolean

#End Region

End Class
