Partial Public Class frmHtsC06x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Public Sub New()
        isPageAfterSelect = False
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFrmTitle As Framework.UI.JalnorexLabel
    Friend WithEvents pnlChihoKessonKojyo As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents lblYen3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblToki As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents txtKuriKingakuToki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKojoKingakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuriKingakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingakuToki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku09 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku08 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKessonKingaku09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku03 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku07 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku06 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku05 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku04 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKessonKingaku07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku05 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku04 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku03 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku02 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku01 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblYen As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen2 As Framework.UI.JalnorexLabel
End Class
