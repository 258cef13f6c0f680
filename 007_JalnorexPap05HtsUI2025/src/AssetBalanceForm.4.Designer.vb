Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlUriageMeisai.Controls.Add(Me.lblRuisekiEkikinSanyuGau1_2)
        Me.pnlUriageMeisai.Controls.Add(Me.lblRuisekiEkikinSanyuGau1_3)
        Me.pnlUriageMeisai.Controls.Add(Me.lblRuisekiEkikinSanyuGau1_1)
        Me.pnlUriageMeisai.Controls.Add(Me.lblRuisekiSonkinSanyuGau1_1)
        Me.pnlUriageMeisai.Controls.Add(Me.LabelItemNumber35)
        Me.pnlUriageMeisai.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlUriageMeisai.Location = New System.Drawing.Point(1, 9)
        Me.pnlUriageMeisai.Name = "pnlUriageMeisai"
        Me.pnlUriageMeisai.Size = New System.Drawing.Size(831, 1540)
        Me.pnlUriageMeisai.TabIndex = 5
        Me.pnlUriageMeisai.TabStop = True
        '
        'txtToshoZaisanzangaku
        '
        Me.txtToshoZaisanzangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtToshoZaisanzangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToshoZaisanzangaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtToshoZaisanzangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToshoZaisanzangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToshoZaisanzangaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToshoZaisanzangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtToshoZaisanzangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToshoZaisanzangaku.Location = New System.Drawing.Point(694, 320)
        Me.txtToshoZaisanzangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToshoZaisanzangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToshoZaisanzangaku.Name = "txtToshoZaisanzangaku"
        Me.txtToshoZaisanzangaku.ReadOnly = True
        Me.txtToshoZaisanzangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToshoZaisanzangaku.Size = New System.Drawing.Size(109, 21)
        Me.txtToshoZaisanzangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToshoZaisanzangaku.TabIndex = 14
        Me.txtToshoZaisanzangaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtToshoZaisanzangaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtToshoZaisanzangaku.Value = Nothing
        '
        'lblRuisekiSonkinSanyuGau1_3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblRuisekiSonkinSanyuGau1_3.Appearance = Appearance1
        Me.lblRuisekiSonkinSanyuGau1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiSonkinSanyuGau1_3.Location = New System.Drawing.Point(456, 242)
        Me.lblRuisekiSonkinSanyuGau1_3.Name = "lblRuisekiSonkinSanyuGau1_3"
        Me.lblRuisekiSonkinSanyuGau1_3.Size = New System.Drawing.Size(144, 14)
        Me.lblRuisekiSonkinSanyuGau1_3.TabIndex = 2336
        Me.lblRuisekiSonkinSanyuGau1_3.Text = "(マイナスの場合は０)"
        '
        'txtJisshiJigyoShunyuGaku
        '
        Me.txtJisshiJigyoShunyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJisshiJigyoShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJisshiJigyoShunyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJisshiJigyoShunyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJisshiJigyoShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJisshiJigyoShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJisshiJigyoShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtJisshiJigyoShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJisshiJigyoShunyuGaku.Location = New System.Drawing.Point(694, 782)
        Me.txtJisshiJigyoShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJisshiJigyoShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJisshiJigyoShunyuGaku.Name = "txtJisshiJigyoShunyuGaku"
        Me.txtJisshiJigyoShunyuGaku.ReadOnly = True
        Me.txtJisshiJigyoShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJisshiJigyoShunyuGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtJisshiJigyoShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJisshiJigyoShunyuGaku.TabIndex = 2335
        Me.txtJisshiJigyoShunyuGaku.TabStop = False
        Me.txtJisshiJigyoShunyuGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJisshiJigyoShunyuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJisshiJigyoShunyuGaku.Value = Nothing
        '
        'pnlMeisai3
        '
        Me.pnlMeisai3.Controls.Add(Me.lblUnit3)
        Me.pnlMeisai3.Controls.Add(Me.txtGyoyoMisaiCalcShisanMisaiGaku)
        Me.pnlMeisai3.Controls.Add(Me.lblRuisekiEkikinSanyuGaku3_3)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine44)
        Me.pnlMeisai3.Controls.Add(Me.lblGyoyoMisaiCalcShisanMisaiGaku_3)
        Me.pnlMeisai3.Controls.Add(Me.lblGyoyoMisaiCalcShisanMisaiGaku_1)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine48)
        Me.pnlMeisai3.Controls.Add(Me.lblYokukiKurikoshiShokei_1)
        Me.pnlMeisai3.Controls.Add(Me.lblYokukiKurikoshiShokei_2)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine38)
        Me.pnlMeisai3.Controls.Add(Me.lblToshoShokei_1)
        Me.pnlMeisai3.Controls.Add(Me.lblToshoShokei_3)
        Me.pnlMeisai3.Controls.Add(Me.lblToshoShokei_2)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine42)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine43)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine45)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine46)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine47)
        Me.pnlMeisai3.Controls.Add(Me.lblMisaiCalcShutokuMisaiGaku_2)
        Me.pnlMeisai3.Controls.Add(Me.lblRuisekiSonkinSanyuGaku3_2)
        Me.pnlMeisai3.Controls.Add(Me.lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2)
        Me.pnlMeisai3.Controls.Add(Me.lblGyoyoMisaiCalcKimatsuShutokuGaku_2)
        Me.pnlMeisai3.Controls.Add(Me.lblBokaShisanGaku3_2)
        Me.pnlMeisai3.Controls.Add(Me.lblBokaShisanGaku3_1)
        Me.pnlMeisai3.Controls.Add(Me.txtGyoyoMisaiCalcJisshiDateTo)
        Me.pnlMeisai3.Controls.Add(Me.txtGyoyoMisaiCalcJisshiDateFrom)
        Me.pnlMeisai3.Controls.Add(Me.lblNo50)
        Me.pnlMeisai3.Controls.Add(Me.NumberLabel43)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine12)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine14)
        Me.pnlMeisai3.Controls.Add(Me.BusinessLossEkikinInputLabel1)
        Me.pnlMeisai3.Controls.Add(Me.txtBokaShisanGaku3)
        Me.pnlMeisai3.Controls.Add(Me.txtMisaiCalcBokaShisanGaku)
        Me.pnlMeisai3.Controls.Add(Me.txtMisaiCalcShutokuMisaiGaku)
        Me.pnlMeisai3.Controls.Add(Me.txtGyoyoMisaiCalcKimatsuShutokuGaku)
        Me.pnlMeisai3.Controls.Add(Me.txtMisaiCalcShutokuGaku)
        Me.pnlMeisai3.Controls.Add(Me.lblMisaiCalcShutokuGaku_2)
        Me.pnlMeisai3.Controls.Add(Me.LossCalcAcquiredLabel1)
        Me.pnlMeisai3.Controls.Add(Me.NumberLabel49)
        Me.pnlMeisai3.Controls.Add(Me.NumberLabel42)
        Me.pnlMeisai3.Controls.Add(Me.NumberLabel41)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine24)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine35)
        Me.pnlMeisai3.Controls.Add(Me.MisaiCalcBokaShisanGaku_2)
        Me.pnlMeisai3.Controls.Add(Me.lblMisaiCalcShutokuMisaiGaku_1)
        Me.pnlMeisai3.Controls.Add(Me.MisaiCalcBokaShisanGaku_3)
        Me.pnlMeisai3.Controls.Add(Me.lblMisaiCalcShutokuMisaiGaku_3)
        Me.pnlMeisai3.Controls.Add(Me.PeriodEndAcquiredLabel3)
        Me.pnlMeisai3.Controls.Add(Me.lblMisaiCalcBokaShisanGaku_1)
        Me.pnlMeisai3.Controls.Add(Me.PeriodEndAcquiredLabel1)
        Me.pnlMeisai3.Controls.Add(Me.lblGyoyoMisaiCalcTokiShisanShutokuGaku_2)
        Me.pnlMeisai3.Controls.Add(Me.PeriodAssetAcquiredLabel1)
        Me.pnlMeisai3.Controls.Add(Me.txtGyoyoMisaiCalcTokiEkikinSannyuGaku)
        Me.pnlMeisai3.Controls.Add(Me.txtGyoyoMisaiCalcTokiShisanShutokuGaku)
        Me.pnlMeisai3.Controls.Add(Me.txtRiekiTsumitateGaku3)
        Me.pnlMeisai3.Controls.Add(Me.lblRiekiTsumitateGaku3)
        Me.pnlMeisai3.Controls.Add(Me.NumberLabel47)
        Me.pnlMeisai3.Controls.Add(Me.NumberLabel48)
        Me.pnlMeisai3.Controls.Add(Me.NumberLabel40)
        Me.pnlMeisai3.Controls.Add(Me.NumberLabel39)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine10)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine11)
        Me.pnlMeisai3.Controls.Add(Me.AssetMisaiLabel4)
        Me.pnlMeisai3.Controls.Add(Me.AssetMisaiLabel2)
        Me.pnlMeisai3.Controls.Add(Me.lblSubTitle3_2)
        Me.pnlMeisai3.Controls.Add(Me.lblRuisekiEkikinSanyuGaku3_2)
        Me.pnlMeisai3.Controls.Add(Me.lblRuisekiSonkinSanyuGaku3_1)
        Me.pnlMeisai3.Controls.Add(Me.lblRuisekiEkikinSanyuGaku3_1)
        Me.pnlMeisai3.Controls.Add(Me.txtRuisekiSonkinSanyuGaku3)
        Me.pnlMeisai3.Controls.Add(Me.txtFusaiChoboKagaku3)
        Me.pnlMeisai3.Controls.Add(Me.txtShisanChoboKagaku3)
        Me.pnlMeisai3.Controls.Add(Me.lblShisanChoboKagaku3)
        Me.pnlMeisai3.Controls.Add(Me.lblFusaiChoboKagaku3)
        Me.pnlMeisai3.Controls.Add(Me.lblNo46)
        Me.pnlMeisai3.Controls.Add(Me.lblNo45)
        Me.pnlMeisai3.Controls.Add(Me.lblNo44)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine1)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine2)
        Me.pnlMeisai3.Controls.Add(Me.txtIkoDate3)
        Me.pnlMeisai3.Controls.Add(Me.txtRuisekiEkikinSanyuGaku3)
        Me.pnlMeisai3.Controls.Add(Me.lblUnit1)
        Me.pnlMeisai3.Controls.Add(Me.lblNo38)
        Me.pnlMeisai3.Controls.Add(Me.lblNo37)
        Me.pnlMeisai3.Controls.Add(Me.lblUnit2)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine3)
        Me.pnlMeisai3.Controls.Add(Me.lblNo36)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine4)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine5)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine6)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine7)
        Me.pnlMeisai3.Controls.Add(Me.lblIkoDate3)
        Me.pnlMeisai3.Controls.Add(Me.JalnorexLine8)
        Me.pnlMeisai3.Controls.Add(Me.lblSubTitle3_1)
        Me.pnlMeisai3.Controls.Add(Me.lblRuisekiSonkinSanyuGaku3_3)
        Me.pnlMeisai3.Controls.Add(Me.lblGyoyoMisaiCalcJisshiDate)
        Me.pnlMeisai3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMeisai3.Location = New System.Drawing.Point(0, 1059)
        Me.pnlMeisai3.Name = "pnlMeisai3"
        Me.pnlMeisai3.Size = New System.Drawing.Size(831, 481)
        Me.pnlMeisai3.TabIndex = 21
        Me.pnlMeisai3.TabStop = True
        '
        'lblUnit3
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblUnit3.Appearance = Appearance17
        Me.lblUnit3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnit3.Location = New System.Drawing.Point(810, 226)
        Me.lblUnit3.Name = "lblUnit3"
        Me.lblUnit3.Size = New System.Drawing.Size(18, 16)
        Me.lblUnit3.TabIndex = 2298
        Me.lblUnit3.Text = "円"
        '
        'txtGyoyoMisaiCalcShisanMisaiGaku
        '
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.Location = New System.Drawing.Point(694, 256)
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.Name = "txtGyoyoMisaiCalcShisanMisaiGaku"
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.ReadOnly = True
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.TabIndex = 12
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtGyoyoMisaiCalcShisanMisaiGaku.Value = Nothing
        '
        'lblRuisekiEkikinSanyuGaku3_3
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblRuisekiEkikinSanyuGaku3_3.Appearance = Appearance18
        Me.lblRuisekiEkikinSanyuGaku3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiEkikinSanyuGaku3_3.Location = New System.Drawing.Point(456, 81)
        Me.lblRuisekiEkikinSanyuGaku3_3.Name = "lblRuisekiEkikinSanyuGaku3_3"
        Me.lblRuisekiEkikinSanyuGaku3_3.Size = New System.Drawing.Size(144, 14)
        Me.lblRuisekiEkikinSanyuGaku3_3.TabIndex = 2296
        Me.lblRuisekiEkikinSanyuGaku3_3.Text = "(マイナスの場合は０)"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(439, 150)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine44.TabIndex = 2295
        Me.JalnorexLine44.TabStop = False
        '
        'lblGyoyoMisaiCalcShisanMisaiGaku_3
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_3.Appearance = Appearance20
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_3.JustifyFull = True
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_3.Location = New System.Drawing.Point(445, 270)
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_3.Name = "lblGyoyoMisaiCalcShisanMisaiGaku_3"
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_3.Size = New System.Drawing.Size(186, 21)
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_3.TabIndex = 2294
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_3.Text = "等確保事業用資産取得未済残額"
        '
        'lblGyoyoMisaiCalcShisanMisaiGaku_1
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_1.Appearance = Appearance21
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_1.JustifyFull = True
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_1.Location = New System.Drawing.Point(445, 230)
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_1.Name = "lblGyoyoMisaiCalcShisanMisaiGaku_1"
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_1.Size = New System.Drawing.Size(186, 21)
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_1.TabIndex = 2293
        Me.lblGyoyoMisaiCalcShisanMisaiGaku_1.Text = "当初救急医療等確保事業用資産"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(439, 312)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine48.TabIndex = 2292
        Me.JalnorexLine48.TabStop = False
        '
        'lblYokukiKurikoshiShokei_1
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiShokei_1.Appearance = Appearance26
        Me.lblYokukiKurikoshiShokei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblYokukiKurikoshiShokei_1.Location = New System.Drawing.Point(418, 151)
        Me.lblYokukiKurikoshiShokei_1.Name = "lblYokukiKurikoshiShokei_1"
        Me.lblYokukiKurikoshiShokei_1.Size = New System.Drawing.Size(10, 327)
        Me.lblYokukiKurikoshiShokei_1.TabIndex = 2290
        Me.lblYokukiKurikoshiShokei_1.Text = "翌" & vbCrLf & vbCrLf & "期" & vbCrLf & vbCrLf & "繰" & vbCrLf & vbCrLf & "越" & vbCrLf & vbCrLf & "救" & vbCrLf & vbCrLf & "急" & vbCrLf & vbCrLf & "医" & vbCrLf & vbCrLf & "療" & vbCrLf & vbCrLf & "等" & vbCrLf & vbCrLf & "確" & vbCrLf & vbCrLf & "保" & vbCrLf & vbCrLf & "事" & vbCrLf & vbCrLf & vbCrLf
        '
        'lblYokukiKurikoshiShokei_2
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiShokei_2.Appearance = Appearance27
        Me.lblYokukiKurikoshiShokei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblYokukiKurikoshiShokei_2.Location = New System.Drawing.Point(428, 151)
        Me.lblYokukiKurikoshiShokei_2.Name = "lblYokukiKurikoshiShokei_2"
        Me.lblYokukiKurikoshiShokei_2.Size = New System.Drawing.Size(12, 327)
        Me.lblYokukiKurikoshiShokei_2.TabIndex = 2291
        Me.lblYokukiKurikoshiShokei_2.Text = "業" & vbCrLf & vbCrLf & "用" & vbCrLf & vbCrLf & "資" & vbCrLf & vbCrLf & "産" & vbCrLf & vbCrLf & "取" & vbCrLf & vbCrLf & "得" & vbCrLf & vbCrLf & "未" & vbCrLf & vbCrLf & "済" & vbCrLf & vbCrLf & "残" & vbCrLf & vbCrLf & "額" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "計" & vbCrLf & vbCrLf & "算" & vbCrLf
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(37, 312)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 168)
        Me.JalnorexLine38.TabIndex = 2289
        Me.JalnorexLine38.TabStop = False
        '
        'lblToshoShokei_1
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblToshoShokei_1.Appearance = Appearance28
        Me.lblToshoShokei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblToshoShokei_1.Location = New System.Drawing.Point(2, 313)
        Me.lblToshoShokei_1.Name = "lblToshoShokei_1"
        Me.lblToshoShokei_1.Size = New System.Drawing.Size(12, 166)
        Me.lblToshoShokei_1.TabIndex = 2287
        Me.lblToshoShokei_1.Text = "当" & vbCrLf & vbCrLf & "初" & vbCrLf & vbCrLf & "救" & vbCrLf & vbCrLf & "急" & vbCrLf & vbCrLf & "医" & vbCrLf & vbCrLf & "療" & vbCrLf & vbCrLf & "等" & vbCrLf & vbCrLf & "確"
        '
        'lblToshoShokei_3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblToshoShokei_3.Appearance = Appearance3
        Me.lblToshoShokei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblToshoShokei_3.Location = New System.Drawing.Point(25, 313)
        Me.lblToshoShokei_3.Name = "lblToshoShokei_3"
        Me.lblToshoShokei_3.Size = New System.Drawing.Size(12, 166)
        Me.lblToshoShokei_3.TabIndex = 2288
        Me.lblToshoShokei_3.Text = "未" & vbCrLf & vbCrLf & "済" & vbCrLf & vbCrLf & "残" & vbCrLf & vbCrLf & "額" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "計" & vbCrLf & vbCrLf & "算" & vbCrLf & vbCrLf & vbCrLf
        '
        'lblToshoShokei_2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblToshoShokei_2.Appearance = Appearance13
        Me.lblToshoShokei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblToshoShokei_2.Location = New System.Drawing.Point(14, 313)
        Me.lblToshoShokei_2.Name = "lblToshoShokei_2"
        Me.lblToshoShokei_2.Size = New System.Drawing.Size(12, 166)
        Me.lblToshoShokei_2.TabIndex = 2288
        Me.lblToshoShokei_2.Text = "保" & vbCrLf & vbCrLf & "事" & vbCrLf & vbCrLf & "業" & vbCrLf & vbCrLf & "用" & vbCrLf & vbCrLf & "資" & vbCrLf & vbCrLf & "産" & vbCrLf & vbCrLf & "取" & vbCrLf & vbCrLf & "得"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(439, 420)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine42.TabIndex = 2283
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(439, 365)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine43.TabIndex = 2282
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(439, 222)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine45.TabIndex = 2280
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(417, 150)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine46.TabIndex = 2279
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(417, 96)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine47.TabIndex = 2278
        Me.JalnorexLine47.TabStop = False
        '
        'lblMisaiCalcShutokuMisaiGaku_2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMisaiCalcShutokuMisaiGaku_2.Appearance = Appearance2
        Me.lblMisaiCalcShutokuMisaiGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMisaiCalcShutokuMisaiGaku_2.JustifyFull = True
        Me.lblMisaiCalcShutokuMisaiGaku_2.Location = New System.Drawing.Point(41, 443)
        Me.lblMisaiCalcShutokuMisaiGaku_2.Name = "lblMisaiCalcShutokuMisaiGaku_2"
        Me.lblMisaiCalcShutokuMisaiGaku_2.Size = New System.Drawing.Size(176, 21)
        Me.lblMisaiCalcShutokuMisaiGaku_2.TabIndex = 2276
        Me.lblMisaiCalcShutokuMisaiGaku_2.Text = "資産取得未済残額"
        '
        'lblRuisekiSonkinSanyuGaku3_2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblRuisekiSonkinSanyuGaku3_2.Appearance = Appearance14
        Me.lblRuisekiSonkinSanyuGaku3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiSonkinSanyuGaku3_2.Location = New System.Drawing.Point(428, 119)
        Me.lblRuisekiSonkinSanyuGaku3_2.Name = "lblRuisekiSonkinSanyuGaku3_2"
        Me.lblRuisekiSonkinSanyuGaku3_2.Size = New System.Drawing.Size(198, 14)
        Me.lblRuisekiSonkinSanyuGaku3_2.TabIndex = 2275
        Me.lblRuisekiSonkinSanyuGaku3_2.Text = "(43)－(40)"
        '
        'lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2.Appearance = Appearance15
        Me.lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2.Location = New System.Drawing.Point(445, 398)
        Me.lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2.Name = "lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2"
        Me.lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2.Size = New System.Drawing.Size(186, 14)
        Me.lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2.TabIndex = 2275
        Me.lblGyoyoMisaiCalcTokiEkikinSannyuGaku_2.Text = "(47)－(48)"
        '
        'lblGyoyoMisaiCalcKimatsuShutokuGaku_2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblGyoyoMisaiCalcKimatsuShutokuGaku_2.Appearance = Appearance16
        Me.lblGyoyoMisaiCalcKimatsuShutokuGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoyoMisaiCalcKimatsuShutokuGaku_2.Location = New System.Drawing.Point(445, 445)
        Me.lblGyoyoMisaiCalcKimatsuShutokuGaku_2.Name = "lblGyoyoMisaiCalcKimatsuShutokuGaku_2"
        Me.lblGyoyoMisaiCalcKimatsuShutokuGaku_2.Size = New System.Drawing.Size(187, 14)
        Me.lblGyoyoMisaiCalcKimatsuShutokuGaku_2.TabIndex = 2275
        Me.lblGyoyoMisaiCalcKimatsuShutokuGaku_2.Text = "(47)－(48)－(49)"
        '
        'lblBokaShisanGaku3_2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblBokaShisanGaku3_2.Appearance = Appearance24
        Me.lblBokaShisanGaku3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBokaShisanGaku3_2.Location = New System.Drawing.Point(12, 291)
        Me.lblBokaShisanGaku3_2.Name = "lblBokaShisanGaku3_2"
        Me.lblBokaShisanGaku3_2.Size = New System.Drawing.Size(198, 14)
        Me.lblBokaShisanGaku3_2.TabIndex = 2275
        Me.lblBokaShisanGaku3_2.Text = "(37)－((38)＋(39))"
        '
        'lblBokaShisanGaku3_1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblBokaShisanGaku3_1.Appearance = Appearance25
        Me.lblBokaShisanGaku3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBokaShisanGaku3_1.JustifyFull = True
        Me.lblBokaShisanGaku3_1.Location = New System.Drawing.Point(12, 265)
        Me.lblBokaShisanGaku3_1.Name = "lblBokaShisanGaku3_1"
        Me.lblBokaShisanGaku3_1.Size = New System.Drawing.Size(198, 21)
        Me.lblBokaShisanGaku3_1.TabIndex = 2274
        Me.lblBokaShisanGaku3_1.Text = "簿価純資産価額"
        '
        'txtGyoyoMisaiCalcJisshiDateTo
        '
        Me.txtGyoyoMisaiCalcJisshiDateTo.ButtonWidth = 14
        Me.txtGyoyoMisaiCalcJisshiDateTo.Day = 0
        Me.txtGyoyoMisaiCalcJisshiDateTo.DefaultValue = New Date(CType(0, Long))
        Me.txtGyoyoMisaiCalcJisshiDateTo.Era = "令和"
        Me.txtGyoyoMisaiCalcJisshiDateTo.EraNumber = 5
        Me.txtGyoyoMisaiCalcJisshiDateTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtGyoyoMisaiCalcJisshiDateTo.EraSetting = True
        Me.txtGyoyoMisaiCalcJisshiDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGyoyoMisaiCalcJisshiDateTo.Location = New System.Drawing.Point(680, 190)
        Me.txtGyoyoMisaiCalcJisshiDateTo.Month = 0
        Me.txtGyoyoMisaiCalcJisshiDateTo.Name = "txtGyoyoMisaiCalcJisshiDateTo"
        Me.txtGyoyoMisaiCalcJisshiDateTo.Size = New System.Drawing.Size(138, 24)
        Me.txtGyoyoMisaiCalcJisshiDateTo.TabIndex = 11
        Me.txtGyoyoMisaiCalcJisshiDateTo.Value = New Date(CType(0, Long))
        Me.txtGyoyoMisaiCalcJisshiDateTo.Year = 0
        '
        'txtGyoyoMisaiCalcJisshiDateFrom
        '
        Me.txtGyoyoMisaiCalcJisshiDateFrom.ButtonWidth = 14
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Day = 0
        Me.txtGyoyoMisaiCalcJisshiDateFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Era = "令和"
        Me.txtGyoyoMisaiCalcJisshiDateFrom.EraNumber = 5
        Me.txtGyoyoMisaiCalcJisshiDateFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtGyoyoMisaiCalcJisshiDateFrom.EraSetting = True
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Location = New System.Drawing.Point(680, 160)
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Month = 0
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Name = "txtGyoyoMisaiCalcJisshiDateFrom"
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Size = New System.Drawing.Size(138, 24)
        Me.txtGyoyoMisaiCalcJisshiDateFrom.TabIndex = 10
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Value = New Date(CType(0, Long))
        Me.txtGyoyoMisaiCalcJisshiDateFrom.Year = 0
        '
        'lblNo50
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblNo50.Appearance = Appearance19
        Me.lblNo50.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo50.Location = New System.Drawing.Point(638, 440)
    End Sub

End Class
