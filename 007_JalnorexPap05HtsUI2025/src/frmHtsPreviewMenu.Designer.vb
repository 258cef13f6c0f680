Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Infragistics.Win.UltraWinTabControl

<ClassVersion("11.4.3")>
Partial Class frmHtsPreviewMenu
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbKoteiGuide As JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents btnHtsC22x02 As JalnorexButton
    Friend WithEvents btnHtsC20 As JalnorexButton
    Friend WithEvents btnHtsC10 As JalnorexButton
    Friend WithEvents btnHtsC06x05x05 As JalnorexButton
    Friend WithEvents btnHtsC06x05x04 As JalnorexButton
    Friend WithEvents btnHtsC06x05x03x02 As JalnorexButton
    Friend WithEvents btnHtsC06x05x03 As JalnorexButton
    Friend WithEvents btnHtsC06x05x02x04 As JalnorexButton
    Friend WithEvents btnHtsC06x05x02x03 As JalnorexButton
    Friend WithEvents btnHtsC06x05x02x02 As JalnorexButton
    Friend WithEvents btnHtsC06x05x02 As JalnorexButton
    Friend WithEvents btnHtsC06x05 As JalnorexButton
    Friend WithEvents btnHtsC06x04x03 As JalnorexButton
    Friend WithEvents lblTitle As JalnorexLabel
    Friend WithEvents lblShoriSelect As JalnorexLabel
    Friend WithEvents btnHtsC06 As JalnorexButton
    Friend WithEvents txtShoriSelect As JalnorexNumericEditor
    Friend WithEvents btnHtsC06x09 As JalnorexButton
    Friend WithEvents btnHtsC06x14 As JalnorexButton
    Friend WithEvents btnHtsC06x02x05 As JalnorexButton
    Friend WithEvents btnHtsC20x02x05 As JalnorexButton
    Friend WithEvents gpdChihoZei1 As JalnorexGroupBox
    Friend WithEvents gpdChihoZei2 As JalnorexGroupBox
    Friend WithEvents btnHtsC07x02x02 As JalnorexButton
    Friend WithEvents btnHtsC07x02x01 As JalnorexButton
    Friend WithEvents btnHtsC07x2 As JalnorexButton
    Friend WithEvents btnHtsC20x04x02 As JalnorexButton
    Friend WithEvents btnHtsC20x04x01 As JalnorexButton
    Friend WithEvents btnHtsC06x11 As JalnorexButton
    Friend WithEvents btnHtsC20x04 As JalnorexButton
    Friend WithEvents mstHoujinChihou As JalnorexTabControl
    Friend WithEvents mstPreview As UltraTabSharedControlsPage
    Friend WithEvents btnHtsC06x06 As JalnorexButton
    Friend WithEvents mstHoujin As UltraTabPageControl
    Friend WithEvents gpdHojinZei4 As JalnorexGroupBox
    Friend WithEvents btnSaigaiSonshitsu As JalnorexButton
    Friend WithEvents btnSaigaiSonkin As JalnorexButton
    Friend WithEvents btnSaigaiEkikin As JalnorexButton
    Friend WithEvents btnSaigaiKesson As JalnorexButton
    Friend WithEvents btnSaigaiKampuSeikyu As JalnorexButton
    Friend WithEvents btnKampuSeikyu As JalnorexButton
    Friend WithEvents gpdHojinZei1 As JalnorexGroupBox
    Friend WithEvents btnHtsB06x07 As JalnorexButton
    Friend WithEvents btnHtsB06x06f As JalnorexButton
    Friend WithEvents btnHtsB06x06 As JalnorexButton
    Friend WithEvents btnHtsB03x01f As JalnorexButton
    Friend WithEvents btnHtsB06x02 As JalnorexButton
    Friend WithEvents btnHtsB06x03 As JalnorexButton
    Friend WithEvents btnHtsB06x03fx01 As JalnorexButton
    Friend WithEvents btnHtsB06x04 As JalnorexButton
    Friend WithEvents btnHtsB06x02x02 As JalnorexButton
    Friend WithEvents btnHtsB01Jiyo As JalnorexButton
    Friend WithEvents btnHtsB05x01 As JalnorexButton
    Friend WithEvents btnHtsB03x01 As JalnorexButton
    Friend WithEvents btnHtsB06x01 As JalnorexButton
    Friend WithEvents btnHtsB05x02 As JalnorexButton
    Friend WithEvents btnHtsB05x01f As JalnorexButton
    Friend WithEvents btnHtsB04 As JalnorexButton
    Friend WithEvents btnHtsB02 As JalnorexButton
    Friend WithEvents btnHtsB01 As JalnorexButton
    Friend WithEvents gpdHojinZei3 As JalnorexGroupBox
    Friend WithEvents btnHtsB16x10 As JalnorexButton
    Friend WithEvents btnHtsB16x08 As JalnorexButton
    Friend WithEvents btnHtsB16x07 As JalnorexButton
    Friend WithEvents btnHtsB14x06 As JalnorexButton
    Friend WithEvents btnHtsB16x06 As JalnorexButton
    Friend WithEvents btnHtsB14x09 As JalnorexButton
    Friend WithEvents btnHtsB16x04 As JalnorexButton
    Friend WithEvents btnHtsB14x02 As JalnorexButton
    Friend WithEvents btnHtsB16x02 As JalnorexButton
    Friend WithEvents btnHtsB16x01 As JalnorexButton
    Friend WithEvents btnHtsB15 As JalnorexButton
    Friend WithEvents gpdHojinZei2 As JalnorexGroupBox
    Friend WithEvents btnHtsB06x12 As JalnorexButton
    Friend WithEvents btnHtsB11x01x02 As JalnorexButton
    Friend WithEvents btnHtsB11x02 As JalnorexButton
    Friend WithEvents btnHtsB11x01 As JalnorexButton
    Friend WithEvents btnHtsB06x09 As JalnorexButton
    Friend WithEvents btnHtsB06x10 As JalnorexButton
    Friend WithEvents btnHtsB06x23 As JalnorexButton
    Friend WithEvents btnHtsB06x15 As JalnorexButton
    Friend WithEvents btnHtsB07x04 As JalnorexButton
    Friend WithEvents btnHtsB06x11 As JalnorexButton
    Friend WithEvents btnHtsB07x03 As JalnorexButton
    Friend WithEvents btnHtsB07x01 As JalnorexButton
    Friend WithEvents btnHtsB08x01 As JalnorexButton
    Friend WithEvents btnHtsB10x08 As JalnorexButton
    Friend WithEvents mstChihou As UltraTabPageControl
    Friend WithEvents pnlChiho As JalnorexPanel
    Friend WithEvents pnlHoujin As JalnorexPanel
    Friend WithEvents btnHtsB06x24f1 As JalnorexButton
    Friend WithEvents btnHtsB06x24 As JalnorexButton
    Friend WithEvents gpdChihoZei3 As JalnorexGroupBox
    Friend WithEvents btnIryoHojinShotoku As JalnorexButton
    Friend WithEvents btnHtsC06x05x06x03 As JalnorexButton

    Private Const HiChushoHojin As String = "1"
    Private Const TsujyoHojin As String = "0"
    Private Const SeisanHojinKbnNashi As String = "0"
    Private Const SeisanHojinKbnKaisan As String = "1"
    Private Const SeisanHojinKbnSeisan As String = "2"
    Private Const HojinzeiMenuButtonNumberRangeWhileFrom As Integer = 45
    Private Const HojinzeiMenuButtonNumberRangeWhileTo As Integer = 91
    Private Const HojinzeiMenuButtonNumberRangeTo As Integer = 96
    Private Const ChihozeiMenuButtonNumberRangeFrom As Integer = 101
    Private Const ChihozeiMenuButtonNumberRangeWhile As Integer = 113
    Private Const ChihozeiMenuButtonNumberRangeWhileFrom As Integer = 128
    Private Const ChihozeiMenuButtonNumberRangeWhileTo As Integer = 191
    Private Const ChihozeiMenuButtonNumberRangeTo As Integer = 191

End Class
