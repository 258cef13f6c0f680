Partial Public Class frmHtsPreviewMenu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance368 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance244 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance251 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance260 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance280 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance282 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance283 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance284 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ultraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ultraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.mstHoujin = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.gpdHojinZei4 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnSaigaiSonshitsu = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnSaigaiSonkin = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnSaigaiEkikin = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnSaigaiKesson = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnSaigaiKampuSeikyu = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnKampuSeikyu = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.gpdHojinZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsB16x10 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB16x08 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB16x07 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB16x06 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB14x09 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB16x04 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB16x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB16x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB15 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.gpdHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsB06x24f1 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB11x01x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x24 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB14x06 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x12 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB11x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB11x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x09 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB14x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x10 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x23 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x15 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB07x04 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x11 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB07x03 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB07x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB08x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB10x08 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.gpdHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsB06x07 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x06f = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x06 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB03x01f = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x03 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x03fx01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x04 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x02x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB01Jiyo = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB05x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB03x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB06x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB05x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB05x01f = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB04 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsB01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.pnlHoujin = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.mstChihou = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.gpdChihoZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsC06x09 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x11 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC07x02x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC07x02x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC07x2 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC20x04x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC20x04x01 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC20x04 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC20x02x05 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x14 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC22x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC10 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC20 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.gpdChihoZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsC06x05x06x03 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x06 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x02x05 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05x05 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05x04 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05x03x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05x03 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05x02x04 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05x02x03 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05x02x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05x02 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x05 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06x04x03 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnHtsC06 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.pnlChiho = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.gpdChihoZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnIryoHojinShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblShoriSelect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShoriSelect = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.mstHoujinChihou = New Jalnorex.Pap05.Framework.UI.JalnorexTabControl()
        Me.mstPreview = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.mstHoujin.SuspendLayout()
        CType(Me.gpdHojinZei4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdHojinZei4.SuspendLayout()
        CType(Me.gpdHojinZei3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdHojinZei3.SuspendLayout()
        CType(Me.gpdHojinZei2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdHojinZei2.SuspendLayout()
        CType(Me.gpdHojinZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdHojinZei1.SuspendLayout()
        Me.mstChihou.SuspendLayout()
        CType(Me.gpdChihoZei2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdChihoZei2.SuspendLayout()
        CType(Me.gpdChihoZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdChihoZei1.SuspendLayout()
        Me.pnlChiho.SuspendLayout()
        CType(Me.gpdChihoZei3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdChihoZei3.SuspendLayout()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.txtShoriSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mstHoujinChihou, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstHoujinChihou.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 535)
        Me.btnAffirmation.TabIndex = 7
        '
        'mstHoujin
        '
        Me.mstHoujin.Controls.Add(Me.gpdHojinZei4)
        Me.mstHoujin.Controls.Add(Me.gpdHojinZei3)
        Me.mstHoujin.Controls.Add(Me.gpdHojinZei2)
        Me.mstHoujin.Controls.Add(Me.gpdHojinZei1)
        Me.mstHoujin.Controls.Add(Me.pnlHoujin)
        Me.mstHoujin.Location = New System.Drawing.Point(1, 24)
        Me.mstHoujin.Name = "mstHoujin"
        Me.mstHoujin.Size = New System.Drawing.Size(715, 461)
        '
        'gpdHojinZei4
        '
        Me.gpdHojinZei4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpdHojinZei4.Controls.Add(Me.btnSaigaiSonshitsu)
        Me.gpdHojinZei4.Controls.Add(Me.btnSaigaiSonkin)
        Me.gpdHojinZei4.Controls.Add(Me.btnSaigaiEkikin)
        Me.gpdHojinZei4.Controls.Add(Me.btnSaigaiKesson)
        Me.gpdHojinZei4.Controls.Add(Me.btnSaigaiKampuSeikyu)
        Me.gpdHojinZei4.Controls.Add(Me.btnKampuSeikyu)
        Me.gpdHojinZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance285.ForeColor = System.Drawing.Color.Blue
        Me.gpdHojinZei4.HeaderAppearance = appearance285
        Me.gpdHojinZei4.Location = New System.Drawing.Point(501, 3)
        Me.gpdHojinZei4.Name = "gpdHojinZei4"
        Me.gpdHojinZei4.Size = New System.Drawing.Size(160, 164)
        Me.gpdHojinZei4.TabIndex = 4
        '
        'btnSaigaiSonshitsu
        '
        appearance89.TextHAlignAsString = "Left"
        Me.btnSaigaiSonshitsu.Appearance = appearance89
        Me.btnSaigaiSonshitsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSaigaiSonshitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnSaigaiSonshitsu.Location = New System.Drawing.Point(6, 32)
        Me.btnSaigaiSonshitsu.Name = "btnSaigaiSonshitsu"
        Me.btnSaigaiSonshitsu.Size = New System.Drawing.Size(144, 24)
        Me.btnSaigaiSonshitsu.TabIndex = 16
        Me.btnSaigaiSonshitsu.Text = "092　災害損失明細"
        Me.btnSaigaiSonshitsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnSaigaiSonkin
        '
        appearance1.TextHAlignAsString = "Left"
        Me.btnSaigaiSonkin.Appearance = appearance1
        Me.btnSaigaiSonkin.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSaigaiSonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnSaigaiSonkin.Location = New System.Drawing.Point(6, 56)
        Me.btnSaigaiSonkin.Name = "btnSaigaiSonkin"
        Me.btnSaigaiSonkin.Size = New System.Drawing.Size(144, 24)
        Me.btnSaigaiSonkin.TabIndex = 17
        Me.btnSaigaiSonkin.Text = "093　災害損失損金明細"
        Me.btnSaigaiSonkin.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnSaigaiEkikin
        '
        appearance16.TextHAlignAsString = "Left"
        Me.btnSaigaiEkikin.Appearance = appearance16
        Me.btnSaigaiEkikin.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSaigaiEkikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnSaigaiEkikin.Location = New System.Drawing.Point(6, 80)
        Me.btnSaigaiEkikin.Name = "btnSaigaiEkikin"
        Me.btnSaigaiEkikin.Size = New System.Drawing.Size(144, 24)
        Me.btnSaigaiEkikin.TabIndex = 18
        Me.btnSaigaiEkikin.Text = "094　災害損失益金明細"
        Me.btnSaigaiEkikin.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnSaigaiKesson
        '
        appearance5.TextHAlignAsString = "Left"
        Me.btnSaigaiKesson.Appearance = appearance5
        Me.btnSaigaiKesson.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSaigaiKesson.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnSaigaiKesson.Location = New System.Drawing.Point(6, 128)
        Me.btnSaigaiKesson.Name = "btnSaigaiKesson"
        Me.btnSaigaiKesson.Size = New System.Drawing.Size(144, 24)
        Me.btnSaigaiKesson.TabIndex = 20
        Me.btnSaigaiKesson.Text = "096　災害損失欠損明細"
        Me.btnSaigaiKesson.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnSaigaiKampuSeikyu
        '
        appearance368.TextHAlignAsString = "Left"
        Me.btnSaigaiKampuSeikyu.Appearance = appearance368
        Me.btnSaigaiKampuSeikyu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSaigaiKampuSeikyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnSaigaiKampuSeikyu.Location = New System.Drawing.Point(6, 104)
        Me.btnSaigaiKampuSeikyu.Name = "btnSaigaiKampuSeikyu"
        Me.btnSaigaiKampuSeikyu.Size = New System.Drawing.Size(144, 24)
        Me.btnSaigaiKampuSeikyu.TabIndex = 19
        Me.btnSaigaiKampuSeikyu.Text = "095　災害損失還付請求"
        Me.btnSaigaiKampuSeikyu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnKampuSeikyu
        '
        appearance104.TextHAlignAsString = "Left"
        Me.btnKampuSeikyu.Appearance = appearance104
        Me.btnKampuSeikyu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKampuSeikyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnKampuSeikyu.Location = New System.Drawing.Point(6, 8)
        Me.btnKampuSeikyu.Name = "btnKampuSeikyu"
        Me.btnKampuSeikyu.Size = New System.Drawing.Size(144, 24)
        Me.btnKampuSeikyu.TabIndex = 15
        Me.btnKampuSeikyu.Text = "091　欠損繰戻還付請求"
        Me.btnKampuSeikyu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpdHojinZei3
        '
        Me.gpdHojinZei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB16x10)
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB16x08)
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB16x07)
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB16x06)
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB14x09)
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB16x04)
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB16x02)
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB16x01)
        Me.gpdHojinZei3.Controls.Add(Me.btnHtsB15)
        Me.gpdHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance120.ForeColor = System.Drawing.Color.Blue
        Me.gpdHojinZei3.HeaderAppearance = appearance120
        Me.gpdHojinZei3.Location = New System.Drawing.Point(335, 3)
        Me.gpdHojinZei3.Name = "gpdHojinZei3"
        Me.gpdHojinZei3.Size = New System.Drawing.Size(160, 232)
        Me.gpdHojinZei3.TabIndex = 3
        '
        'btnHtsB16x10
        '
        appearance11.TextHAlignAsString = "Left"
        Me.btnHtsB16x10.Appearance = appearance11
        Me.btnHtsB16x10.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB16x10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB16x10.Location = New System.Drawing.Point(8, 200)
        Me.btnHtsB16x10.Name = "btnHtsB16x10"
        Me.btnHtsB16x10.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB16x10.TabIndex = 8
        Me.btnHtsB16x10.Text = "045　別十六(十)"
        Me.btnHtsB16x10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB16x08
        '
        appearance282.TextHAlignAsString = "Left"
        Me.btnHtsB16x08.Appearance = appearance282
        Me.btnHtsB16x08.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB16x08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB16x08.Location = New System.Drawing.Point(8, 176)
        Me.btnHtsB16x08.Name = "btnHtsB16x08"
        Me.btnHtsB16x08.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB16x08.TabIndex = 7
        Me.btnHtsB16x08.Text = "044　別十六(八)"
        Me.btnHtsB16x08.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB16x07
        '
        appearance128.TextHAlignAsString = "Left"
        Me.btnHtsB16x07.Appearance = appearance128
        Me.btnHtsB16x07.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB16x07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB16x07.Location = New System.Drawing.Point(8, 152)
        Me.btnHtsB16x07.Name = "btnHtsB16x07"
        Me.btnHtsB16x07.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB16x07.TabIndex = 6
        Me.btnHtsB16x07.Text = "043　別十六(七)"
        Me.btnHtsB16x07.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB16x06
        '
        appearance3.TextHAlignAsString = "Left"
        Me.btnHtsB16x06.Appearance = appearance3
        Me.btnHtsB16x06.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB16x06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB16x06.Location = New System.Drawing.Point(8, 128)
        Me.btnHtsB16x06.Name = "btnHtsB16x06"
        Me.btnHtsB16x06.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB16x06.TabIndex = 5
        Me.btnHtsB16x06.Text = "042　別十六(六)"
        Me.btnHtsB16x06.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB14x09
        '
        appearance80.TextHAlignAsString = "Left"
        Me.btnHtsB14x09.Appearance = appearance80
        Me.btnHtsB14x09.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB14x09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB14x09.Location = New System.Drawing.Point(8, 8)
        Me.btnHtsB14x09.Name = "btnHtsB14x09"
        Me.btnHtsB14x09.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB14x09.TabIndex = 0
        Me.btnHtsB14x09.Text = "037　別十四(九)"
        Me.btnHtsB14x09.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB16x04
        '
        appearance10.TextHAlignAsString = "Left"
        Me.btnHtsB16x04.Appearance = appearance10
        Me.btnHtsB16x04.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB16x04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB16x04.Location = New System.Drawing.Point(8, 104)
        Me.btnHtsB16x04.Name = "btnHtsB16x04"
        Me.btnHtsB16x04.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB16x04.TabIndex = 4
        Me.btnHtsB16x04.Text = "041　別十六(四)"
        Me.btnHtsB16x04.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB16x02
        '
        appearance83.TextHAlignAsString = "Left"
        Me.btnHtsB16x02.Appearance = appearance83
        Me.btnHtsB16x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB16x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB16x02.Location = New System.Drawing.Point(8, 80)
        Me.btnHtsB16x02.Name = "btnHtsB16x02"
        Me.btnHtsB16x02.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB16x02.TabIndex = 3
        Me.btnHtsB16x02.Text = "040　別十六(二)"
        Me.btnHtsB16x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB16x01
        '
        appearance86.TextHAlignAsString = "Left"
        Me.btnHtsB16x01.Appearance = appearance86
        Me.btnHtsB16x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB16x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB16x01.Location = New System.Drawing.Point(8, 56)
        Me.btnHtsB16x01.Name = "btnHtsB16x01"
        Me.btnHtsB16x01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB16x01.TabIndex = 2
        Me.btnHtsB16x01.Text = "039　別十六(一)"
        Me.btnHtsB16x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB15
        '
        appearance90.TextHAlignAsString = "Left"
        Me.btnHtsB15.Appearance = appearance90
        Me.btnHtsB15.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB15.Location = New System.Drawing.Point(8, 32)
        Me.btnHtsB15.Name = "btnHtsB15"
        Me.btnHtsB15.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB15.TabIndex = 1
        Me.btnHtsB15.Text = "038　別十五"
        Me.btnHtsB15.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpdHojinZei2
        '
        Me.gpdHojinZei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB06x24f1)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB11x01x02)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB06x24)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB14x06)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB06x12)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB11x01)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB11x02)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB06x09)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB14x02)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB06x10)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB06x23)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB06x15)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB07x04)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB06x11)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB07x03)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB07x01)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB08x01)
        Me.gpdHojinZei2.Controls.Add(Me.btnHtsB10x08)
        Me.gpdHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpdHojinZei2.HeaderAppearance = appearance14
        Me.gpdHojinZei2.Location = New System.Drawing.Point(169, 3)
        Me.gpdHojinZei2.Name = "gpdHojinZei2"
        Me.gpdHojinZei2.Size = New System.Drawing.Size(160, 448)
        Me.gpdHojinZei2.TabIndex = 2
        '
        'btnHtsB06x24f1
        '
        appearance7.TextHAlignAsString = "Left"
        Me.btnHtsB06x24f1.Appearance = appearance7
        Me.btnHtsB06x24f1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x24f1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x24f1.Location = New System.Drawing.Point(8, 176)
        Me.btnHtsB06x24f1.Name = "btnHtsB06x24f1"
        Me.btnHtsB06x24f1.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x24f1.TabIndex = 7
        Me.btnHtsB06x24f1.Text = "026　別六(二十四)付一"
        Me.btnHtsB06x24f1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB11x01x02
        '
        appearance100.TextHAlignAsString = "Left"
        Me.btnHtsB11x01x02.Appearance = appearance100
        Me.btnHtsB11x01x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB11x01x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB11x01x02.Location = New System.Drawing.Point(8, 344)
        Me.btnHtsB11x01x02.Name = "btnHtsB11x01x02"
        Me.btnHtsB11x01x02.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB11x01x02.TabIndex = 14
        Me.btnHtsB11x01x02.Text = "033　別十一(一の二)"
        Me.btnHtsB11x01x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x24
        '
        appearance101.TextHAlignAsString = "Left"
        Me.btnHtsB06x24.Appearance = appearance101
        Me.btnHtsB06x24.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x24.Location = New System.Drawing.Point(8, 152)
        Me.btnHtsB06x24.Name = "btnHtsB06x24"
        Me.btnHtsB06x24.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x24.TabIndex = 6
        Me.btnHtsB06x24.Text = "025　別六(二十四)"
        Me.btnHtsB06x24.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB14x06
        '
        appearance102.TextHAlignAsString = "Left"
        Me.btnHtsB14x06.Appearance = appearance102
        Me.btnHtsB14x06.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB14x06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB14x06.Location = New System.Drawing.Point(8, 416)
        Me.btnHtsB14x06.Name = "btnHtsB14x06"
        Me.btnHtsB14x06.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB14x06.TabIndex = 17
        Me.btnHtsB14x06.Text = "036　別十四(六)"
        Me.btnHtsB14x06.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x12
        '
        appearance103.TextHAlignAsString = "Left"
        Me.btnHtsB06x12.Appearance = appearance103
        Me.btnHtsB06x12.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x12.Location = New System.Drawing.Point(8, 80)
        Me.btnHtsB06x12.Name = "btnHtsB06x12"
        Me.btnHtsB06x12.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x12.TabIndex = 3
        Me.btnHtsB06x12.Text = "022　別六(十二)"
        Me.btnHtsB06x12.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB11x01
        '
        appearance105.TextHAlignAsString = "Left"
        Me.btnHtsB11x01.Appearance = appearance105
        Me.btnHtsB11x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB11x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB11x01.Location = New System.Drawing.Point(8, 320)
        Me.btnHtsB11x01.Name = "btnHtsB11x01"
        Me.btnHtsB11x01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB11x01.TabIndex = 13
        Me.btnHtsB11x01.Text = "032　別十一(一)"
        Me.btnHtsB11x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB11x02
        '
        appearance106.TextHAlignAsString = "Left"
        Me.btnHtsB11x02.Appearance = appearance106
        Me.btnHtsB11x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB11x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB11x02.Location = New System.Drawing.Point(8, 368)
        Me.btnHtsB11x02.Name = "btnHtsB11x02"
        Me.btnHtsB11x02.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB11x02.TabIndex = 15
        Me.btnHtsB11x02.Text = "034　別十一(二)"
        Me.btnHtsB11x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x09
        '
        appearance107.TextHAlignAsString = "Left"
        Me.btnHtsB06x09.Appearance = appearance107
        Me.btnHtsB06x09.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x09.Location = New System.Drawing.Point(8, 8)
        Me.btnHtsB06x09.Name = "btnHtsB06x09"
        Me.btnHtsB06x09.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x09.TabIndex = 0
        Me.btnHtsB06x09.Text = "019　別六(九)"
        Me.btnHtsB06x09.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB14x02
        '
        appearance108.TextHAlignAsString = "Left"
        Me.btnHtsB14x02.Appearance = appearance108
        Me.btnHtsB14x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB14x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB14x02.Location = New System.Drawing.Point(8, 392)
        Me.btnHtsB14x02.Name = "btnHtsB14x02"
        Me.btnHtsB14x02.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB14x02.TabIndex = 16
        Me.btnHtsB14x02.Text = "035　別十四(二)"
        Me.btnHtsB14x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x10
        '
        appearance109.TextHAlignAsString = "Left"
        Me.btnHtsB06x10.Appearance = appearance109
        Me.btnHtsB06x10.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x10.Location = New System.Drawing.Point(8, 32)
        Me.btnHtsB06x10.Name = "btnHtsB06x10"
        Me.btnHtsB06x10.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x10.TabIndex = 1
        Me.btnHtsB06x10.Text = "020　別六(十)"
        Me.btnHtsB06x10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x23
        '
        appearance110.TextHAlignAsString = "Left"
        Me.btnHtsB06x23.Appearance = appearance110
        Me.btnHtsB06x23.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x23.Location = New System.Drawing.Point(8, 128)
        Me.btnHtsB06x23.Name = "btnHtsB06x23"
        Me.btnHtsB06x23.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x23.TabIndex = 5
        Me.btnHtsB06x23.Text = "024　別六(二十三)"
        Me.btnHtsB06x23.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x15
        '
        appearance111.TextHAlignAsString = "Left"
        Me.btnHtsB06x15.Appearance = appearance111
        Me.btnHtsB06x15.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x15.Location = New System.Drawing.Point(8, 104)
        Me.btnHtsB06x15.Name = "btnHtsB06x15"
        Me.btnHtsB06x15.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x15.TabIndex = 4
        Me.btnHtsB06x15.Text = "023　別六(十五)"
        Me.btnHtsB06x15.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB07x04
        '
        appearance112.TextHAlignAsString = "Left"
        Me.btnHtsB07x04.Appearance = appearance112
        Me.btnHtsB07x04.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB07x04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB07x04.Location = New System.Drawing.Point(8, 248)
        Me.btnHtsB07x04.Name = "btnHtsB07x04"
        Me.btnHtsB07x04.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB07x04.TabIndex = 10
        Me.btnHtsB07x04.Text = "029　別七(四)"
        Me.btnHtsB07x04.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x11
        '
        appearance113.TextHAlignAsString = "Left"
        Me.btnHtsB06x11.Appearance = appearance113
        Me.btnHtsB06x11.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x11.Location = New System.Drawing.Point(8, 56)
        Me.btnHtsB06x11.Name = "btnHtsB06x11"
        Me.btnHtsB06x11.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x11.TabIndex = 2
        Me.btnHtsB06x11.Text = "021　別六(十一)"
        Me.btnHtsB06x11.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB07x03
        '
        appearance114.TextHAlignAsString = "Left"
        Me.btnHtsB07x03.Appearance = appearance114
        Me.btnHtsB07x03.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB07x03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB07x03.Location = New System.Drawing.Point(8, 224)
        Me.btnHtsB07x03.Name = "btnHtsB07x03"
        Me.btnHtsB07x03.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB07x03.TabIndex = 9
        Me.btnHtsB07x03.Text = "028　別七(三)"
        Me.btnHtsB07x03.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB07x01
        '
        appearance115.TextHAlignAsString = "Left"
        Me.btnHtsB07x01.Appearance = appearance115
        Me.btnHtsB07x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB07x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB07x01.Location = New System.Drawing.Point(8, 200)
        Me.btnHtsB07x01.Name = "btnHtsB07x01"
        Me.btnHtsB07x01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB07x01.TabIndex = 8
        Me.btnHtsB07x01.Text = "027　別七(一)"
        Me.btnHtsB07x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB08x01
        '
        appearance116.TextHAlignAsString = "Left"
        Me.btnHtsB08x01.Appearance = appearance116
        Me.btnHtsB08x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB08x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB08x01.Location = New System.Drawing.Point(8, 272)
        Me.btnHtsB08x01.Name = "btnHtsB08x01"
        Me.btnHtsB08x01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB08x01.TabIndex = 11
        Me.btnHtsB08x01.Text = "030　別八(一)"
        Me.btnHtsB08x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB10x08
        '
        appearance117.TextHAlignAsString = "Left"
        Me.btnHtsB10x08.Appearance = appearance117
        Me.btnHtsB10x08.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB10x08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB10x08.Location = New System.Drawing.Point(8, 296)
        Me.btnHtsB10x08.Name = "btnHtsB10x08"
        Me.btnHtsB10x08.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB10x08.TabIndex = 12
        Me.btnHtsB10x08.Text = "031　別十(八)"
        Me.btnHtsB10x08.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpdHojinZei1
        '
        Me.gpdHojinZei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x07)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x06f)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x06)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB03x01f)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x02)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x03)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x03fx01)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x04)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x02x02)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB01Jiyo)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB05x01)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB03x01)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB06x01)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB05x02)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB05x01f)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB04)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB02)
        Me.gpdHojinZei1.Controls.Add(Me.btnHtsB01)
        Me.gpdHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        appearance199.ForeColor = System.Drawing.Color.Blue
        Me.gpdHojinZei1.HeaderAppearance = appearance199
        Me.gpdHojinZei1.Location = New System.Drawing.Point(3, 3)
        Me.gpdHojinZei1.Name = "gpdHojinZei1"
        Me.gpdHojinZei1.Size = New System.Drawing.Size(160, 448)
        Me.gpdHojinZei1.TabIndex = 1
        '
        'btnHtsB06x07
        '
        appearance200.TextHAlignAsString = "Left"
        Me.btnHtsB06x07.Appearance = appearance200
        Me.btnHtsB06x07.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x07.Location = New System.Drawing.Point(8, 416)
        Me.btnHtsB06x07.Name = "btnHtsB06x07"
        Me.btnHtsB06x07.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x07.TabIndex = 17
        Me.btnHtsB06x07.Text = "018　別六(七)"
        Me.btnHtsB06x07.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x06f
        '
        appearance201.TextHAlignAsString = "Left"
        Me.btnHtsB06x06f.Appearance = appearance201
        Me.btnHtsB06x06f.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x06f.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x06f.Location = New System.Drawing.Point(8, 392)
        Me.btnHtsB06x06f.Name = "btnHtsB06x06f"
        Me.btnHtsB06x06f.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x06f.TabIndex = 16
        Me.btnHtsB06x06f.Text = "017　別六(六)付表"
        Me.btnHtsB06x06f.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x06
        '
        appearance202.TextHAlignAsString = "Left"
        Me.btnHtsB06x06.Appearance = appearance202
        Me.btnHtsB06x06.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x06.Location = New System.Drawing.Point(8, 368)
        Me.btnHtsB06x06.Name = "btnHtsB06x06"
        Me.btnHtsB06x06.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x06.TabIndex = 15
        Me.btnHtsB06x06.Text = "016　別六(六)"
        Me.btnHtsB06x06.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB03x01f
        '
        appearance203.TextHAlignAsString = "Left"
        Me.btnHtsB03x01f.Appearance = appearance203
        Me.btnHtsB03x01f.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB03x01f.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB03x01f.Location = New System.Drawing.Point(8, 104)
        Me.btnHtsB03x01f.Name = "btnHtsB03x01f"
        Me.btnHtsB03x01f.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB03x01f.TabIndex = 4
        Me.btnHtsB03x01f.Text = "005　別三(一)付表一"
        Me.btnHtsB03x01f.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x02
        '
        appearance204.TextHAlignAsString = "Left"
        Me.btnHtsB06x02.Appearance = appearance204
        Me.btnHtsB06x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x02.Location = New System.Drawing.Point(8, 248)
        Me.btnHtsB06x02.Name = "btnHtsB06x02"
        Me.btnHtsB06x02.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x02.TabIndex = 10
        Me.btnHtsB06x02.Text = "011　別六(二)"
        Me.btnHtsB06x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x03
        '
        appearance205.TextHAlignAsString = "Left"
        Me.btnHtsB06x03.Appearance = appearance205
        Me.btnHtsB06x03.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x03.Location = New System.Drawing.Point(8, 296)
        Me.btnHtsB06x03.Name = "btnHtsB06x03"
        Me.btnHtsB06x03.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x03.TabIndex = 12
        Me.btnHtsB06x03.Text = "013　別六(三)"
        Me.btnHtsB06x03.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x03fx01
        '
        appearance206.TextHAlignAsString = "Left"
        Me.btnHtsB06x03fx01.Appearance = appearance206
        Me.btnHtsB06x03fx01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x03fx01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x03fx01.Location = New System.Drawing.Point(8, 320)
        Me.btnHtsB06x03fx01.Name = "btnHtsB06x03fx01"
        Me.btnHtsB06x03fx01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x03fx01.TabIndex = 13
        Me.btnHtsB06x03fx01.Text = "014　別六(三)付表一 "
        Me.btnHtsB06x03fx01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x04
        '
        appearance207.TextHAlignAsString = "Left"
        Me.btnHtsB06x04.Appearance = appearance207
        Me.btnHtsB06x04.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x04.Location = New System.Drawing.Point(8, 344)
        Me.btnHtsB06x04.Name = "btnHtsB06x04"
        Me.btnHtsB06x04.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x04.TabIndex = 14
        Me.btnHtsB06x04.Text = "015　別六(四)"
        Me.btnHtsB06x04.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x02x02
        '
        appearance208.TextHAlignAsString = "Left"
        Me.btnHtsB06x02x02.Appearance = appearance208
        Me.btnHtsB06x02x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x02x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x02x02.Location = New System.Drawing.Point(8, 272)
        Me.btnHtsB06x02x02.Name = "btnHtsB06x02x02"
        Me.btnHtsB06x02x02.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x02x02.TabIndex = 11
        Me.btnHtsB06x02x02.Text = "012　別六(二の二) "
        Me.btnHtsB06x02x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB01Jiyo
        '
        appearance209.TextHAlignAsString = "Left"
        Me.btnHtsB01Jiyo.Appearance = appearance209
        Me.btnHtsB01Jiyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB01Jiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsB01Jiyo.Location = New System.Drawing.Point(8, 32)
        Me.btnHtsB01Jiyo.Name = "btnHtsB01Jiyo"
        Me.btnHtsB01Jiyo.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB01Jiyo.TabIndex = 1
        Me.btnHtsB01Jiyo.Text = "002　別一(次葉)"
        Me.btnHtsB01Jiyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB05x01
        '
        appearance210.TextHAlignAsString = "Left"
        Me.btnHtsB05x01.Appearance = appearance210
        Me.btnHtsB05x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB05x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB05x01.Location = New System.Drawing.Point(8, 152)
        Me.btnHtsB05x01.Name = "btnHtsB05x01"
        Me.btnHtsB05x01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB05x01.TabIndex = 6
        Me.btnHtsB05x01.Text = "007　別五(一)"
        Me.btnHtsB05x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB03x01
        '
        appearance211.TextHAlignAsString = "Left"
        Me.btnHtsB03x01.Appearance = appearance211
        Me.btnHtsB03x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB03x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB03x01.Location = New System.Drawing.Point(8, 80)
        Me.btnHtsB03x01.Name = "btnHtsB03x01"
        Me.btnHtsB03x01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB03x01.TabIndex = 3
        Me.btnHtsB03x01.Text = "004　別三(一)"
        Me.btnHtsB03x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB06x01
        '
        appearance212.TextHAlignAsString = "Left"
        Me.btnHtsB06x01.Appearance = appearance212
        Me.btnHtsB06x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB06x01.Location = New System.Drawing.Point(8, 224)
        Me.btnHtsB06x01.Name = "btnHtsB06x01"
        Me.btnHtsB06x01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB06x01.TabIndex = 9
        Me.btnHtsB06x01.Text = "010　別六(一)"
        Me.btnHtsB06x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB05x02
        '
        appearance213.TextHAlignAsString = "Left"
        Me.btnHtsB05x02.Appearance = appearance213
        Me.btnHtsB05x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB05x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB05x02.Location = New System.Drawing.Point(8, 200)
        Me.btnHtsB05x02.Name = "btnHtsB05x02"
        Me.btnHtsB05x02.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB05x02.TabIndex = 8
        Me.btnHtsB05x02.Text = "009　別五(二)"
        Me.btnHtsB05x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB05x01f
        '
        appearance214.TextHAlignAsString = "Left"
        Me.btnHtsB05x01f.Appearance = appearance214
        Me.btnHtsB05x01f.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB05x01f.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB05x01f.Location = New System.Drawing.Point(8, 176)
        Me.btnHtsB05x01f.Name = "btnHtsB05x01f"
        Me.btnHtsB05x01f.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB05x01f.TabIndex = 7
        Me.btnHtsB05x01f.Text = "008　別五(一)付表"
        Me.btnHtsB05x01f.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB04
        '
        appearance215.TextHAlignAsString = "Left"
        Me.btnHtsB04.Appearance = appearance215
        Me.btnHtsB04.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB04.Location = New System.Drawing.Point(8, 128)
        Me.btnHtsB04.Name = "btnHtsB04"
        Me.btnHtsB04.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB04.TabIndex = 5
        Me.btnHtsB04.Text = "006　別四"
        Me.btnHtsB04.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB02
        '
        appearance216.TextHAlignAsString = "Left"
        Me.btnHtsB02.Appearance = appearance216
        Me.btnHtsB02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsB02.Location = New System.Drawing.Point(8, 56)
        Me.btnHtsB02.Name = "btnHtsB02"
        Me.btnHtsB02.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB02.TabIndex = 2
        Me.btnHtsB02.Text = "003　別二"
        Me.btnHtsB02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsB01
        '
        appearance8.TextHAlignAsString = "Left"
        Me.btnHtsB01.Appearance = appearance8
        Me.btnHtsB01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsB01.Location = New System.Drawing.Point(8, 8)
        Me.btnHtsB01.Name = "btnHtsB01"
        Me.btnHtsB01.Size = New System.Drawing.Size(144, 24)
        Me.btnHtsB01.TabIndex = 0
        Me.btnHtsB01.Text = "001　別一"
        Me.btnHtsB01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlHoujin
        '
        Me.pnlHoujin.Location = New System.Drawing.Point(0, 0)
        Me.pnlHoujin.Name = "pnlHoujin"
        Me.pnlHoujin.Size = New System.Drawing.Size(715, 462)
        Me.pnlHoujin.TabIndex = 5
        '
        'mstChihou
        '
        Me.mstChihou.Controls.Add(Me.gpdChihoZei2)
        Me.mstChihou.Controls.Add(Me.gpdChihoZei1)
        Me.mstChihou.Controls.Add(Me.pnlChiho)
        Me.mstChihou.Location = New System.Drawing.Point(-10000, -10000)
        Me.mstChihou.Name = "mstChihou"
        Me.mstChihou.Size = New System.Drawing.Size(715, 461)
        '
        'gpdChihoZei2
        '
        Me.gpdChihoZei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC06x09)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC06x11)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC07x02x02)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC07x02x01)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC07x2)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC20x04x02)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC20x04x01)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC20x04)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC20x02x05)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC06x14)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC22x02)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC10)
        Me.gpdChihoZei2.Controls.Add(Me.btnHtsC20)
        Me.gpdChihoZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance248.ForeColor = System.Drawing.Color.Blue
        Me.gpdChihoZei2.HeaderAppearance = appearance248
        Me.gpdChihoZei2.Location = New System.Drawing.Point(169, 3)
        Me.gpdChihoZei2.Name = "gpdChihoZei2"
        Me.gpdChihoZei2.Size = New System.Drawing.Size(156, 330)
        Me.gpdChihoZei2.TabIndex = 6
        '
        'btnHtsC06x09
        '
        appearance249.TextHAlignAsString = "Left"
        Me.btnHtsC06x09.Appearance = appearance249
        Me.btnHtsC06x09.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x09.Location = New System.Drawing.Point(8, 8)
        Me.btnHtsC06x09.Name = "btnHtsC06x09"
        Me.btnHtsC06x09.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x09.TabIndex = 0
        Me.btnHtsC06x09.Text = "116　六号九"
        Me.btnHtsC06x09.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x11
        '
        appearance250.TextHAlignAsString = "Left"
        Me.btnHtsC06x11.Appearance = appearance250
        Me.btnHtsC06x11.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x11.Location = New System.Drawing.Point(8, 32)
        Me.btnHtsC06x11.Name = "btnHtsC06x11"
        Me.btnHtsC06x11.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x11.TabIndex = 1
        Me.btnHtsC06x11.Text = "117　六号十一"
        Me.btnHtsC06x11.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC07x02x02
        '
        appearance251.TextHAlignAsString = "Left"
        Me.btnHtsC07x02x02.Appearance = appearance251
        Me.btnHtsC07x02x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC07x02x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC07x02x02.Location = New System.Drawing.Point(8, 128)
        Me.btnHtsC07x02x02.Name = "btnHtsC07x02x02"
        Me.btnHtsC07x02x02.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC07x02x02.TabIndex = 5
        Me.btnHtsC07x02x02.Text = "121　七号の二別二"
        Me.btnHtsC07x02x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC07x02x01
        '
        appearance252.TextHAlignAsString = "Left"
        Me.btnHtsC07x02x01.Appearance = appearance252
        Me.btnHtsC07x02x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC07x02x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC07x02x01.Location = New System.Drawing.Point(8, 104)
        Me.btnHtsC07x02x01.Name = "btnHtsC07x02x01"
        Me.btnHtsC07x02x01.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC07x02x01.TabIndex = 4
        Me.btnHtsC07x02x01.Text = "120　七号の二別一"
        Me.btnHtsC07x02x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC07x2
        '
        appearance253.TextHAlignAsString = "Left"
        Me.btnHtsC07x2.Appearance = appearance253
        Me.btnHtsC07x2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC07x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC07x2.Location = New System.Drawing.Point(8, 80)
        Me.btnHtsC07x2.Name = "btnHtsC07x2"
        Me.btnHtsC07x2.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC07x2.TabIndex = 3
        Me.btnHtsC07x2.Text = "119　七号の二"
        Me.btnHtsC07x2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC20x04x02
        '
        appearance254.TextHAlignAsString = "Left"
        Me.btnHtsC20x04x02.Appearance = appearance254
        Me.btnHtsC20x04x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC20x04x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC20x04x02.Location = New System.Drawing.Point(8, 272)
        Me.btnHtsC20x04x02.Name = "btnHtsC20x04x02"
        Me.btnHtsC20x04x02.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC20x04x02.TabIndex = 11
        Me.btnHtsC20x04x02.Text = "127　二十号の四別二"
        Me.btnHtsC20x04x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC20x04x01
        '
        appearance255.TextHAlignAsString = "Left"
        Me.btnHtsC20x04x01.Appearance = appearance255
        Me.btnHtsC20x04x01.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC20x04x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC20x04x01.Location = New System.Drawing.Point(8, 248)
        Me.btnHtsC20x04x01.Name = "btnHtsC20x04x01"
        Me.btnHtsC20x04x01.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC20x04x01.TabIndex = 10
        Me.btnHtsC20x04x01.Text = "126　二十号の四別一"
        Me.btnHtsC20x04x01.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC20x04
        '
        appearance256.TextHAlignAsString = "Left"
        Me.btnHtsC20x04.Appearance = appearance256
        Me.btnHtsC20x04.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC20x04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC20x04.Location = New System.Drawing.Point(8, 224)
        Me.btnHtsC20x04.Name = "btnHtsC20x04"
        Me.btnHtsC20x04.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC20x04.TabIndex = 9
        Me.btnHtsC20x04.Text = "125　二十号の四"
        Me.btnHtsC20x04.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC20x02x05
        '
        appearance257.TextHAlignAsString = "Left"
        Me.btnHtsC20x02x05.Appearance = appearance257
        Me.btnHtsC20x02x05.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC20x02x05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC20x02x05.Location = New System.Drawing.Point(8, 200)
        Me.btnHtsC20x02x05.Name = "btnHtsC20x02x05"
        Me.btnHtsC20x02x05.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC20x02x05.TabIndex = 8
        Me.btnHtsC20x02x05.Text = "124　二十号二の五"
        Me.btnHtsC20x02x05.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x14
        '
        appearance258.TextHAlignAsString = "Left"
        Me.btnHtsC06x14.Appearance = appearance258
        Me.btnHtsC06x14.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x14.Location = New System.Drawing.Point(8, 56)
        Me.btnHtsC06x14.Name = "btnHtsC06x14"
        Me.btnHtsC06x14.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x14.TabIndex = 2
        Me.btnHtsC06x14.Text = "118　六号十四"
        Me.btnHtsC06x14.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC22x02
        '
        appearance259.TextHAlignAsString = "Left"
        Me.btnHtsC22x02.Appearance = appearance259
        Me.btnHtsC22x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC22x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC22x02.Location = New System.Drawing.Point(8, 296)
        Me.btnHtsC22x02.Name = "btnHtsC22x02"
        Me.btnHtsC22x02.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC22x02.TabIndex = 12
        Me.btnHtsC22x02.Text = "128　二十二号の二"
        Me.btnHtsC22x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC10
        '
        appearance260.TextHAlignAsString = "Left"
        Me.btnHtsC10.Appearance = appearance260
        Me.btnHtsC10.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC10.Location = New System.Drawing.Point(8, 152)
        Me.btnHtsC10.Name = "btnHtsC10"
        Me.btnHtsC10.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC10.TabIndex = 6
        Me.btnHtsC10.Text = "122　十号様式"
        Me.btnHtsC10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC20
        '
        appearance261.TextHAlignAsString = "Left"
        Me.btnHtsC20.Appearance = appearance261
        Me.btnHtsC20.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC20.Location = New System.Drawing.Point(8, 176)
        Me.btnHtsC20.Name = "btnHtsC20"
        Me.btnHtsC20.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC20.TabIndex = 7
        Me.btnHtsC20.Text = "123　二十号様式"
        Me.btnHtsC20.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpdChihoZei1
        '
        Me.gpdChihoZei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x06x03)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x06)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x02x05)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x05)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x04)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x03x02)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x03)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x02x04)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x02x03)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x02x02)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05x02)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x05)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06x04x03)
        Me.gpdChihoZei1.Controls.Add(Me.btnHtsC06)
        Me.gpdChihoZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance279.ForeColor = System.Drawing.Color.Blue
        Me.gpdChihoZei1.HeaderAppearance = appearance279
        Me.gpdChihoZei1.Location = New System.Drawing.Point(3, 3)
        Me.gpdChihoZei1.Name = "gpdChihoZei1"
        Me.gpdChihoZei1.Size = New System.Drawing.Size(160, 354)
        Me.gpdChihoZei1.TabIndex = 5
        '
        'btnHtsC06x05x06x03
        '
        appearance280.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x06x03.Appearance = appearance280
        Me.btnHtsC06x05x06x03.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x06x03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x06x03.Location = New System.Drawing.Point(8, 296)
        Me.btnHtsC06x05x06x03.Name = "btnHtsC06x05x06x03"
        Me.btnHtsC06x05x06x03.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x06x03.TabIndex = 13
        Me.btnHtsC06x05x06x03.Text = "114　六号五の六の三"
        Me.btnHtsC06x05x06x03.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x06
        '
        appearance281.TextHAlignAsString = "Left"
        Me.btnHtsC06x06.Appearance = appearance281
        Me.btnHtsC06x06.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x06.Location = New System.Drawing.Point(8, 320)
        Me.btnHtsC06x06.Name = "btnHtsC06x06"
        Me.btnHtsC06x06.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x06.TabIndex = 14
        Me.btnHtsC06x06.Text = "115　六号六"
        Me.btnHtsC06x06.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x02x05
        '
        appearance13.TextHAlignAsString = "Left"
        Me.btnHtsC06x02x05.Appearance = appearance13
        Me.btnHtsC06x02x05.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x02x05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x02x05.Location = New System.Drawing.Point(8, 32)
        Me.btnHtsC06x02x05.Name = "btnHtsC06x02x05"
        Me.btnHtsC06x02x05.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x02x05.TabIndex = 1
        Me.btnHtsC06x02x05.Text = "102　六号二の五"
        Me.btnHtsC06x02x05.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05x05
        '
        appearance243.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x05.Appearance = appearance243
        Me.btnHtsC06x05x05.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x05.Location = New System.Drawing.Point(8, 272)
        Me.btnHtsC06x05x05.Name = "btnHtsC06x05x05"
        Me.btnHtsC06x05x05.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x05.TabIndex = 11
        Me.btnHtsC06x05x05.Text = "112　六号五の五"
        Me.btnHtsC06x05x05.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05x04
        '
        appearance244.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x04.Appearance = appearance244
        Me.btnHtsC06x05x04.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x04.Location = New System.Drawing.Point(8, 248)
        Me.btnHtsC06x05x04.Name = "btnHtsC06x05x04"
        Me.btnHtsC06x05x04.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x04.TabIndex = 10
        Me.btnHtsC06x05x04.Text = "111　六号五の四"
        Me.btnHtsC06x05x04.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05x03x02
        '
        appearance245.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x03x02.Appearance = appearance245
        Me.btnHtsC06x05x03x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x03x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x03x02.Location = New System.Drawing.Point(8, 224)
        Me.btnHtsC06x05x03x02.Name = "btnHtsC06x05x03x02"
        Me.btnHtsC06x05x03x02.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x03x02.TabIndex = 9
        Me.btnHtsC06x05x03x02.Text = "110　六号五の三の二"
        Me.btnHtsC06x05x03x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05x03
        '
        appearance246.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x03.Appearance = appearance246
        Me.btnHtsC06x05x03.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x03.Location = New System.Drawing.Point(8, 200)
        Me.btnHtsC06x05x03.Name = "btnHtsC06x05x03"
        Me.btnHtsC06x05x03.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x03.TabIndex = 8
        Me.btnHtsC06x05x03.Text = "109　六号五の三"
        Me.btnHtsC06x05x03.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05x02x04
        '
        appearance247.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x02x04.Appearance = appearance247
        Me.btnHtsC06x05x02x04.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x02x04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x02x04.Location = New System.Drawing.Point(8, 176)
        Me.btnHtsC06x05x02x04.Name = "btnHtsC06x05x02x04"
        Me.btnHtsC06x05x02x04.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x02x04.TabIndex = 7
        Me.btnHtsC06x05x02x04.Text = "108　六号五の二の四"
        Me.btnHtsC06x05x02x04.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05x02x03
        '
        appearance268.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x02x03.Appearance = appearance268
        Me.btnHtsC06x05x02x03.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x02x03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x02x03.Location = New System.Drawing.Point(8, 152)
        Me.btnHtsC06x05x02x03.Name = "btnHtsC06x05x02x03"
        Me.btnHtsC06x05x02x03.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x02x03.TabIndex = 6
        Me.btnHtsC06x05x02x03.Text = "107　六号五の二の三"
        Me.btnHtsC06x05x02x03.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05x02x02
        '
        appearance269.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x02x02.Appearance = appearance269
        Me.btnHtsC06x05x02x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x02x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x02x02.Location = New System.Drawing.Point(8, 128)
        Me.btnHtsC06x05x02x02.Name = "btnHtsC06x05x02x02"
        Me.btnHtsC06x05x02x02.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x02x02.TabIndex = 5
        Me.btnHtsC06x05x02x02.Text = "106　六号五の二の二"
        Me.btnHtsC06x05x02x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05x02
        '
        appearance270.TextHAlignAsString = "Left"
        Me.btnHtsC06x05x02.Appearance = appearance270
        Me.btnHtsC06x05x02.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05x02.Location = New System.Drawing.Point(8, 104)
        Me.btnHtsC06x05x02.Name = "btnHtsC06x05x02"
        Me.btnHtsC06x05x02.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05x02.TabIndex = 4
        Me.btnHtsC06x05x02.Text = "105　六号五の二"
        Me.btnHtsC06x05x02.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x05
        '
        appearance283.TextHAlignAsString = "Left"
        Me.btnHtsC06x05.Appearance = appearance283
        Me.btnHtsC06x05.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x05.Location = New System.Drawing.Point(8, 80)
        Me.btnHtsC06x05.Name = "btnHtsC06x05"
        Me.btnHtsC06x05.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x05.TabIndex = 3
        Me.btnHtsC06x05.Text = "104　六号五"
        Me.btnHtsC06x05.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06x04x03
        '
        appearance284.TextHAlignAsString = "Left"
        Me.btnHtsC06x04x03.Appearance = appearance284
        Me.btnHtsC06x04x03.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06x04x03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06x04x03.Location = New System.Drawing.Point(8, 56)
        Me.btnHtsC06x04x03.Name = "btnHtsC06x04x03"
        Me.btnHtsC06x04x03.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06x04x03.TabIndex = 2
        Me.btnHtsC06x04x03.Text = "103　六号四の三"
        Me.btnHtsC06x04x03.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsC06
        '
        appearance221.TextHAlignAsString = "Left"
        Me.btnHtsC06.Appearance = appearance221
        Me.btnHtsC06.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsC06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnHtsC06.Location = New System.Drawing.Point(8, 8)
        Me.btnHtsC06.Name = "btnHtsC06"
        Me.btnHtsC06.Size = New System.Drawing.Size(141, 24)
        Me.btnHtsC06.TabIndex = 0
        Me.btnHtsC06.Text = "101　六号様式"
        Me.btnHtsC06.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlChiho
        '
        Me.pnlChiho.Controls.Add(Me.gpdChihoZei3)
        Me.pnlChiho.Location = New System.Drawing.Point(0, 0)
        Me.pnlChiho.Name = "pnlChiho"
        Me.pnlChiho.Size = New System.Drawing.Size(715, 462)
        Me.pnlChiho.TabIndex = 7
        '
        'gpdChihoZei3
        '
        Me.gpdChihoZei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpdChihoZei3.Controls.Add(Me.btnIryoHojinShotoku)
        Me.gpdChihoZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpdChihoZei3.HeaderAppearance = appearance28
        Me.gpdChihoZei3.Location = New System.Drawing.Point(331, 3)
        Me.gpdChihoZei3.Name = "gpdChihoZei3"
        Me.gpdChihoZei3.Size = New System.Drawing.Size(159, 40)
        Me.gpdChihoZei3.TabIndex = 12
        '
        'btnIryoHojinShotoku
        '
        appearance271.TextHAlignAsString = "Left"
        Me.btnIryoHojinShotoku.Appearance = appearance271
        Me.btnIryoHojinShotoku.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnIryoHojinShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnIryoHojinShotoku.Location = New System.Drawing.Point(8, 8)
        Me.btnIryoHojinShotoku.Name = "btnIryoHojinShotoku"
        Me.btnIryoHojinShotoku.Size = New System.Drawing.Size(144, 24)
        Me.btnIryoHojinShotoku.TabIndex = 0
        Me.btnIryoHojinShotoku.Text = "191　医療法人所得計算"
        Me.btnIryoHojinShotoku.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(152, 16)
        Me.lblTitle.TabIndex = 5
        Me.lblTitle.Text = "プレビューメニュー"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance51.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance51
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 9
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblShoriSelect
        '
        Me.lblShoriSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoriSelect.Location = New System.Drawing.Point(736, 499)
        Me.lblShoriSelect.Name = "lblShoriSelect"
        Me.lblShoriSelect.Size = New System.Drawing.Size(72, 24)
        Me.lblShoriSelect.TabIndex = 8
        Me.lblShoriSelect.Text = "処理選択"
        '
        'txtShoriSelect
        '
        Me.txtShoriSelect.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShoriSelect.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShoriSelect.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtShoriSelect.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShoriSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShoriSelect.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtShoriSelect.Location = New System.Drawing.Point(805, 494)
        Me.txtShoriSelect.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtShoriSelect.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShoriSelect.Name = "txtShoriSelect"
        Me.txtShoriSelect.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions)})
        Me.txtShoriSelect.Size = New System.Drawing.Size(40, 24)
        Me.txtShoriSelect.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShoriSelect.TabIndex = 0
        Me.txtShoriSelect.Value = Nothing
        '
        'mstHoujinChihou
        '
        Me.mstHoujinChihou.Controls.Add(Me.mstChihou)
        Me.mstHoujinChihou.Controls.Add(Me.mstPreview)
        Me.mstHoujinChihou.Controls.Add(Me.mstHoujin)
        Me.mstHoujinChihou.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mstHoujinChihou.Location = New System.Drawing.Point(11, 30)
        Me.mstHoujinChihou.Name = "mstHoujinChihou"
        Me.mstHoujinChihou.SharedControlsPage = Me.mstPreview
        Me.mstHoujinChihou.Size = New System.Drawing.Size(719, 488)
        Me.mstHoujinChihou.TabIndex = 11
        ultraTab1.TabPage = Me.mstHoujin
        ultraTab1.Text = "法人税"
        ultraTab2.TabPage = Me.mstChihou
        ultraTab2.Text = "地方税"
        Me.mstHoujinChihou.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {ultraTab1, ultraTab2})
        '
        'mstPreview
        '
        Me.mstPreview.Location = New System.Drawing.Point(-10000, -10000)
        Me.mstPreview.Name = "mstPreview"
        Me.mstPreview.Size = New System.Drawing.Size(715, 461)
        '
        'frmHtsPreviewMenu
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.txtShoriSelect)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblShoriSelect)
        Me.Controls.Add(Me.mstHoujinChihou)
        Me.Name = "frmHtsPreviewMenu"
        Me.Controls.SetChildIndex(Me.mstHoujinChihou, 0)
        Me.Controls.SetChildIndex(Me.lblShoriSelect, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.txtShoriSelect, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.mstHoujin.ResumeLayout(False)
        CType(Me.gpdHojinZei4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdHojinZei4.ResumeLayout(False)
        CType(Me.gpdHojinZei3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdHojinZei3.ResumeLayout(False)
        CType(Me.gpdHojinZei2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdHojinZei2.ResumeLayout(False)
        CType(Me.gpdHojinZei1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdHojinZei1.ResumeLayout(False)
        Me.mstChihou.ResumeLayout(False)
        CType(Me.gpdChihoZei2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdChihoZei2.ResumeLayout(False)
        CType(Me.gpdChihoZei1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdChihoZei1.ResumeLayout(False)
        Me.pnlChiho.ResumeLayout(False)
        CType(Me.gpdChihoZei3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdChihoZei3.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.txtShoriSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mstHoujinChihou, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstHoujinChihou.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
