Partial Public Class frmHtsB16x10
    Inherits Global.Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Private m_isPageBeforeSelect As Boolean = False

    Public Sub New()
        InitializeComponent()
        Me.DataMeisaiNaibuIDList = New Integer() {5, 4, 3, 2, 1, 0}
        Me.ControlPostFixList = New Integer() {1, 2, 3, 4, 5, 6}
        Me.TargetColumnNameBase4DateTimeEditor3 = New String() {"JigyoNendoFrom", "JigyoNendoTo"}
        Me.TargetColumnNameBase4NumericEditor = New String() {"KurinobeShohizegaku", "TokiSonkinKeirigaku", "SonkinChokaZenkiKurikoshigaku", "ZenkiSonkinSanyuGaku"}
        Me.TargetColumnNameBase4ResultNumericEditor = New String() {"TokiSonkinSanyuGendogaku", "SashihikiSonkinSanyuFusokugaku", "SashihikiSonkinSanyuChokagaku", "SonkinChokaNinyogaku", "SonkinChokaYokukiKurikoshigaku"}
        Me.HeaderDataControls = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor() {txtKazeiHyojyunShohiZeigaku, txtTokiSonkinSanyugaku, txtKazeiShireZeigaku, txtDojyo80perIjyoKojoTaishogai, txtDojyoShohizeiKojoTaishogai, txtDojyoTanaoroshiKojoTaishogai, txtDojyoShisanKingaku, txtDojyoSpecialKazeishireKojoTaishogai, txtDojyo20perMimanKojoTaishogai, txtKazeiUriageWariai, txtTokiKurikoshiShohizeigaku}
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'この部分はフォーム デザイナで必要です。

End Class
