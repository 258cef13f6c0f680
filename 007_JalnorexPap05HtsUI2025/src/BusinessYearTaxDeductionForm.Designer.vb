Partial Class frmHtsC06x02x05
    Inherits frmHtsTreePageBase

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFrmTitle As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents lblJigyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents lblTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblToki As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents txtJigyoNendo011 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo031 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo022 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo021 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo012 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo092 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo091 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo082 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo081 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo072 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo071 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo062 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo061 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo052 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo051 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo042 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo041 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo032 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents YenLabel As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoKampuHojinZei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoKampuHojinZei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoKampuHojinZei3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoKampuHojinZei4 As Framework.UI.JalnorexLabel
    Friend WithEvents PeriodDeductionLabel3 As Framework.UI.JalnorexLabel
    Friend WithEvents PeriodDeductionLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents PeriodDeductionLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokukiKurikoshiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokukiKurikoshiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMisaiGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMisaiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMisaiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents PeriodDeductionAmount01 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents PeriodDeductionAmount09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents PeriodDeductionAmount08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents PeriodDeductionAmount07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents PeriodDeductionAmount06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents PeriodDeductionAmount05 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents PeriodDeductionAmount04 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents PeriodDeductionAmount03 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents PeriodDeductionAmount02 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku01 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku05 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku02 As Framework.UI.JalnorexNumericEditor

End Class
