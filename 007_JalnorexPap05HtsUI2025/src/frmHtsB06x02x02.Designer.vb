<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB06x02x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームは基底クラスを上書きしてコンポーネントのクリーンアップを実行します。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents pnlHtsB06x02x02 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTokiNofuKojoForeignHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblYen1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNofuKojoForeignHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofu As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTokiGengaku1 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblYen2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiGengakuNofuGengaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiGengakuNofuGengaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtTokiGengakuNofuGengaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTokiGengakuSpecialGengaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiGengakuMinashiGengaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiGengakuMinashiGengaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiGengakuMinashiGengaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiGengakuMinashiGengaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTokiGengakuTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiGengakuSpecialGengaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiGengakuTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiGengakuTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiGengakuKojoForeignHojinZei2 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZenkiGengakuKojoForeignHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtTokiZenkiGengakuTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiZenkiGengakuTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiZenkiGengakuTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZenkiGengakuTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZenkiGengakuTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiGengakuTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtZenkiGengaku4Ki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZenkiGengaku4Ki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZenkiGengaku3Ki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZenkiGengaku3Ki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZenkiGengaku2Ki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZenkiGengaku2Ki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtZenkiGengaku1Ki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZenkiGengaku1Ki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZenkiGengaku1KiNendoFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblMinashiNofu As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtMinashiKojoForeignHojinZeiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblMinashiKojoForeignHojinZeiTotal4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMinashiKojoForeignHojinZeiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMinashiKojoForeignHojinZeiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtNofuKojoForeignHojinZeiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNofuKojoForeignHojinZeiTotal4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuKojoForeignHojinZeiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuKojoForeignHojinZeiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialKojoForeignHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSpecialKojoForeignHojinZei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKojoForeignHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiNofu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiNofu1_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiNofu1_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMinashiKojoForeignHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtMinashiRishiKojoForeignHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblMinashiRishiKojoForeignHojinZei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMinashiRishiKojoForeignHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtNofuRishiKojoForeignHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNofuRishiKojoForeignHojinZei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuRishiKojoForeignHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtGengakuForeignHojinZeigakuCalc As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblGengakuForeignHojinZeigakuCalc As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiNofu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiNofu2_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiNofu2_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiKojoForeignHojinZeigakuCalc As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiKojoForeignHojinZeigakuCalc2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoForeignHojinZeigakuCalc1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo21 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo20 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo19 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo18 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo17 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo16 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo15 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo14 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo13 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo12 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo11 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZenkiGengaku4KiNendoTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenkiGengaku4KiNendoFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenkiGengaku3KiNendoTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenkiGengaku3KiNendoFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenkiGengaku2KiNendoTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenkiGengaku2KiNendoFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenkiGengaku1KiNendoTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblMinashiRishiKojoForeignHojinZei4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuRishiKojoForeignHojinZei4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtMinashiKojoForeignHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtNofuKojoForeignHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
End Class
