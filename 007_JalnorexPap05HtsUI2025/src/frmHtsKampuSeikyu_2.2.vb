Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.com.ClassificationDetailCodes
Imports Jalnorex.Pap05.Hts.Data2025.ChohyoOutput.HtsKampuSeikyu
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Microsoft.Office.Interop
Imports GrapeCity.Win.Input

Partial Public Class frmHtsKampuSeikyu_2
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsKampuSeikyu_2))
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblZeiho)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtJigyoShumokuName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaAddress2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaAddress1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblDaihyoshaZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblDaihyoshaAddress)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaFurigana)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblDaihyoshaName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblDaihyoshaFrigana)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtNozeichiAddress2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtNozeichiAddress1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtNozeichiZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblNozeichiZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtHojinName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtHojinFurigana)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtZeimushoName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblZeimushocho)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblNozeichi)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinFurigana)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine14)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKurimodoshiKessonKingaku)
        Me.pnlHtsKampuSeikyu.Location = New System.Drawing.Point(0, 64)
        Me.pnlHtsKampuSeikyu.Name = "pnlHtsKampuSeikyu"
        Me.pnlHtsKampuSeikyu.Size = New System.Drawing.Size(808, 1129)
        Me.pnlHtsKampuSeikyu.TabIndex = 0
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance5.ImageBackground = CType(resources.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance5.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnNozeichiAddressFromZip.Appearance = Appearance5
        Me.btnNozeichiAddressFromZip.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnNozeichiAddressFromZip.Enabled = False
        Me.btnNozeichiAddressFromZip.Location = New System.Drawing.Point(568, 3)
        Me.btnNozeichiAddressFromZip.Name = "btnNozeichiAddressFromZip"
        Me.btnNozeichiAddressFromZip.Size = New System.Drawing.Size(32, 24)
        Me.btnNozeichiAddressFromZip.TabIndex = 0
        Me.btnNozeichiAddressFromZip.TabStop = False
        Me.btnNozeichiAddressFromZip.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.cboKampuKinyuYokinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Inset
        Me.cboKampuKinyuYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKampuKinyuYokinName.HighlightText = GrapeCity.Win.Input.HighlightText.All
        Me.cboKampuKinyuYokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKampuKinyuYokinName.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(GrapeCity.Win.Input.ComboSourceNumberType.[Integer], Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(GrapeCity.Win.Input.ComboSourceNumberType.[Integer], Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(GrapeCity.Win.Input.ComboSourceNumberType.[Integer], Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(GrapeCity.Win.Input.ComboSourceNumberType.[Integer], Nothing, "納税準備", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(GrapeCity.Win.Input.ComboSourceNumberType.[Integer], Nothing, "貯蓄", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKampuKinyuYokinName.Location = New System.Drawing.Point(148, 952)
        Me.cboKampuKinyuYokinName.MaxLength = 8
        Me.cboKampuKinyuYokinName.MenuCenterEnabled = True
        Me.cboKampuKinyuYokinName.MenuLeftEnabled = True
        Me.cboKampuKinyuYokinName.MenuRightEnabled = True
        Me.cboKampuKinyuYokinName.Name = "cboKampuKinyuYokinName"
        Me.cboKampuKinyuYokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKampuKinyuYokinName.Size = New System.Drawing.Size(72, 20)
        Me.cboKampuKinyuYokinName.TabIndex = 32
        Me.cboKampuKinyuYokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboKampuKinyuYokinName.Value = ""
        Me.pnlChushakuOld.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlChushakuOld.Controls.Add(Me.lblChushakuOld2)
        Me.pnlChushakuOld.Controls.Add(Me.lblChushakuOld1)
        Me.pnlChushakuOld.Location = New System.Drawing.Point(36, 1043)
        Me.pnlChushakuOld.Name = "pnlChushakuOld"
        Me.pnlChushakuOld.Size = New System.Drawing.Size(709, 42)
        Me.pnlChushakuOld.TabIndex = 46
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblChushakuOld2.Appearance = Appearance2
        Me.lblChushakuOld2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushakuOld2.Location = New System.Drawing.Point(0, 20)
        Me.lblChushakuOld2.Name = "lblChushakuOld2"
        Me.lblChushakuOld2.Size = New System.Drawing.Size(306, 23)
        Me.lblChushakuOld2.TabIndex = 1
        Me.lblChushakuOld2.Text = "　及びその事実の詳細を記載した書類"
        Appearance64.TextHAlignAsString = "Left"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblChushakuOld1.Appearance = Appearance64
        Me.lblChushakuOld1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushakuOld1.Location = New System.Drawing.Point(0, 0)
        Me.lblChushakuOld1.Name = "lblChushakuOld1"
        Me.lblChushakuOld1.Size = New System.Drawing.Size(684, 23)
        Me.lblChushakuOld1.TabIndex = 2
        Me.lblChushakuOld1.Text = "２　令和２年旧法人税法第80条第４項の規定に基づくものである場合には、解散、事業の全部の譲渡等の事実発生年月日"
        Me.pnlZeihoOld.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlZeihoOld.Controls.Add(Me.lblZeihoOld3)
        Me.pnlZeihoOld.Controls.Add(Me.lblZeihoOld2)
        Me.pnlZeihoOld.Controls.Add(Me.lblZeihoOld1)
        Me.pnlZeihoOld.Location = New System.Drawing.Point(3, 338)
        Me.pnlZeihoOld.Name = "pnlZeihoOld"
        Me.pnlZeihoOld.Size = New System.Drawing.Size(804, 53)
        Me.pnlZeihoOld.TabIndex = 6
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblZeihoOld3.Appearance = Appearance65
        Me.lblZeihoOld3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeihoOld3.Location = New System.Drawing.Point(9, 36)
        Me.lblZeihoOld3.Name = "lblZeihoOld3"
        Me.lblZeihoOld3.Size = New System.Drawing.Size(792, 16)
        Me.lblZeihoOld3.TabIndex = 1
        Me.lblZeihoOld3.Text = "記"
        Appearance66.TextHAlignAsString = "Left"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblZeihoOld2.Appearance = Appearance66
        Me.lblZeihoOld2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeihoOld2.Location = New System.Drawing.Point(33, 19)
        Me.lblZeihoOld2.Name = "lblZeihoOld2"
        Me.lblZeihoOld2.Size = New System.Drawing.Size(744, 16)
        Me.lblZeihoOld2.TabIndex = 3
        Me.lblZeihoOld2.Text = "第80条の規定に基づき下記のとおり欠損金の繰戻しによる法人税額の還付を請求します。"
        Appearance67.TextHAlignAsString = "Left"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblZeihoOld1.Appearance = Appearance67
        Me.lblZeihoOld1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeihoOld1.Location = New System.Drawing.Point(33, 2)
        Me.lblZeihoOld1.Name = "lblZeihoOld1"
        Me.lblZeihoOld1.Size = New System.Drawing.Size(744, 16)
        Me.lblZeihoOld1.TabIndex = 2
        Me.lblZeihoOld1.Text = "　所得税法等の一部を改正する法律（令和２年法律第８号）による改正前の法人税法（以下「令和２年旧法人税法」といいます。）"
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance68
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(786, 483)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(18, 18)
        Me.lblYen2.TabIndex = 45
        Me.lblYen2.Text = "円"
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance69
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(587, 483)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(18, 18)
        Me.lblYen1.TabIndex = 44
        Me.lblYen1.Text = "円"
        Appearance70.TextHAlignAsString = "Left"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblJigyoShumokuName.Appearance = Appearance70
        Me.lblJigyoShumokuName.JustifyFull = True
        Me.lblJigyoShumokuName.Location = New System.Drawing.Point(341, 314)
        Me.lblJigyoShumokuName.Name = "lblJigyoShumokuName"
        Me.lblJigyoShumokuName.Size = New System.Drawing.Size(119, 16)
        Me.lblJigyoShumokuName.TabIndex = 0
        Me.lblJigyoShumokuName.Text = "事業種目"
        Appearance71.TextHAlignAsString = "Left"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = Appearance71
        Me.lblHojinNumber.JustifyFull = True
        Me.lblHojinNumber.Location = New System.Drawing.Point(341, 153)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(119, 16)
        Me.lblHojinNumber.TabIndex = 0
        Me.lblHojinNumber.Text = "法人番号"
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblLeaseTorimodoshiZeigaku.Appearance = Appearance72
        Me.lblLeaseTorimodoshiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLeaseTorimodoshiZeigaku.JustifyFull = True
        Me.lblLeaseTorimodoshiZeigaku.Location = New System.Drawing.Point(67, 736)
        Me.lblLeaseTorimodoshiZeigaku.Name = "lblLeaseTorimodoshiZeigaku"
        Me.lblLeaseTorimodoshiZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblLeaseTorimodoshiZeigaku.TabIndex = 43
        Me.lblLeaseTorimodoshiZeigaku.Text = "リース特別控除取戻税額"
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtHojinNumber.Location = New System.Drawing.Point(472, 150)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(110, 21)
        Me.txtHojinNumber.TabIndex = 0
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine50.Location = New System.Drawing.Point(336, 176)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine50.TabIndex = 42
        Me.JalnorexLine50.TabStop = False
        Me.btnAddressSearch2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAddressSearch2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddressSearch2.Location = New System.Drawing.Point(608, 236)
        Me.btnAddressSearch2.Name = "btnAddressSearch2"
        Me.btnAddressSearch2.Size = New System.Drawing.Size(91, 24)
        Me.btnAddressSearch2.TabIndex = 0
        Me.btnAddressSearch2.TabStop = False
        Me.btnAddressSearch2.Text = "住所から検索"
        Me.btnAddressSearch2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnAddressSearch1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAddressSearch1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddressSearch1.Location = New System.Drawing.Point(608, 3)
        Me.btnAddressSearch1.Name = "btnAddressSearch1"
        Me.btnAddressSearch1.Size = New System.Drawing.Size(91, 24)
        Me.btnAddressSearch1.TabIndex = 0
        Me.btnAddressSearch1.TabStop = False
        Me.btnAddressSearch1.Text = "住所から検索"
        Me.btnAddressSearch1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.txtTel.IsOverWrite = False
        Me.txtTel.Location = New System.Drawing.Point(634, 71)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(153, 20)
        Me.txtTel.TabIndex = 5
        Me.txtTel.Tel = ""
        Me.txtTel.Tel1 = ""
        Me.txtTel.Tel2 = ""
        Me.txtTel.Tel3 = ""
        Me.txtTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.Value = ""
        Me.lblTel.JustifyFull = True
        Me.lblTel.Location = New System.Drawing.Point(579, 76)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(222, 16)
        Me.lblTel.TabIndex = 0
        Me.lblTel.Text = "電話(                    )"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuBank3.Appearance = Appearance73
        Me.lblKampuKinyuBank3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuBank3.Location = New System.Drawing.Point(8, 914)
        Me.lblKampuKinyuBank3.Name = "lblKampuKinyuBank3"
        Me.lblKampuKinyuBank3.Size = New System.Drawing.Size(97, 15)
        Me.lblKampuKinyuBank3.TabIndex = 0
        Me.lblKampuKinyuBank3.Text = "等"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuBank2.Appearance = Appearance74
        Me.lblKampuKinyuBank2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuBank2.JustifyFull = True
        Me.lblKampuKinyuBank2.Location = New System.Drawing.Point(8, 898)
        Me.lblKampuKinyuBank2.Name = "lblKampuKinyuBank2"
        Me.lblKampuKinyuBank2.Size = New System.Drawing.Size(98, 15)
        Me.lblKampuKinyuBank2.TabIndex = 0
        Me.lblKampuKinyuBank2.Text = "とする金融機関"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblHojinZei4.Appearance = Appearance75
        Me.lblHojinZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei4.Location = New System.Drawing.Point(8, 733)
        Me.lblHojinZei4.Name = "lblHojinZei4"
        Me.lblHojinZei4.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei4.TabIndex = 0
        Me.lblHojinZei4.Text = "額"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblHojinZei3.Appearance = Appearance76
        Me.lblHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei3.Location = New System.Drawing.Point(8, 717)
        Me.lblHojinZei3.Name = "lblHojinZei3"
        Me.lblHojinZei3.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei3.TabIndex = 0
        Me.lblHojinZei3.Text = "の法人税"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblHojinZei2.Appearance = Appearance77
        Me.lblHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei2.Location = New System.Drawing.Point(8, 701)
        Me.lblHojinZei2.Name = "lblHojinZei2"
        Me.lblHojinZei2.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei2.TabIndex = 0
        Me.lblHojinZei2.Text = "事業年度"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblShotoku4.Appearance = Appearance78
        Me.lblShotoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku4.Location = New System.Drawing.Point(8, 584)
        Me.lblShotoku4.Name = "lblShotoku4"
        Me.lblShotoku4.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku4.TabIndex = 0
        Me.lblShotoku4.Text = "額"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblShotoku3.Appearance = Appearance79
        Me.lblShotoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku3.Location = New System.Drawing.Point(8, 568)
        Me.lblShotoku3.Name = "lblShotoku3"
        Me.lblShotoku3.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku3.TabIndex = 0
        Me.lblShotoku3.Text = "の所得金"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblShotoku2.Appearance = Appearance80
        Me.lblShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2.Location = New System.Drawing.Point(8, 552)
        Me.lblShotoku2.Name = "lblShotoku2"
        Me.lblShotoku2.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku2.TabIndex = 0
        Me.lblShotoku2.Text = "事業年度"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblKesson3.Appearance = Appearance81
        Me.lblKesson3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson3.Location = New System.Drawing.Point(8, 513)
        Me.lblKesson3.Name = "lblKesson3"
        Me.lblKesson3.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson3.TabIndex = 0
        Me.lblKesson3.Text = "損金額　"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblKesson2.Appearance = Appearance82
        Me.lblKesson2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson2.Location = New System.Drawing.Point(8, 498)
        Me.lblKesson2.Name = "lblKesson2"
        Me.lblKesson2.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson2.TabIndex = 0
        Me.lblKesson2.Text = "年度の欠"
        Appearance83.TextHAlignAsString = "Left"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblChushaku6.Appearance = Appearance83
        Me.lblChushaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushaku6.Location = New System.Drawing.Point(36, 1102)
        Me.lblChushaku6.Name = "lblChushaku6"
        Me.lblChushaku6.Size = New System.Drawing.Size(462, 23)
        Me.lblChushaku6.TabIndex = 0
        Me.lblChushaku6.Text = "　第２項の申請書の写し及び当該証明に係る証明書の写し"
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblChushaku4.Appearance = Appearance9
        Me.lblChushaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushaku4.Location = New System.Drawing.Point(36, 1063)
        Me.lblChushaku4.Name = "lblChushaku4"
        Me.lblChushaku4.Size = New System.Drawing.Size(161, 23)
        Me.lblChushaku4.TabIndex = 0
        Me.lblChushaku4.Text = "　実の詳細を記載した書類"
        Appearance84.TextHAlignAsString = "Left"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblChushaku5.Appearance = Appearance84
        Me.lblChushaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushaku5.Location = New System.Drawing.Point(36, 1082)
        Me.lblChushaku5.Name = "lblChushaku5"
        Me.lblChushaku5.Size = New System.Drawing.Size(732, 23)
        Me.lblChushaku5.TabIndex = 0
        Me.lblChushaku5.Text = "３　特定設備廃棄等欠損金額に係る請求である場合には、農業競争力強化支援法施行規則第20条第１項の証明に係る同条"
        Appearance85.TextHAlignAsString = "Left"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblChushaku3.Appearance = Appearance85
        Me.lblChushaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushaku3.Location = New System.Drawing.Point(36, 1043)
        Me.lblChushaku3.Name = "lblChushaku3"
        Me.lblChushaku3.Size = New System.Drawing.Size(684, 23)
        Me.lblChushaku3.TabIndex = 0
        Me.lblChushaku3.Text = "２　法人税法第80条第４項の規定に基づくものである場合には、解散、事業の全部の譲渡等の事実発生年月日及びその事"
        Appearance86.TextHAlignAsString = "Left"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblChushaku2.Appearance = Appearance86
        Me.lblChushaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushaku2.Location = New System.Drawing.Point(36, 1022)
        Me.lblChushaku2.Name = "lblChushaku2"
        Me.lblChushaku2.Size = New System.Drawing.Size(673, 23)
        Me.lblChushaku2.TabIndex = 0
        Me.lblChushaku2.Text = "１　期限後提出の場合、確定申告書をその提出期限までに提出することができなかった事情の詳細を記載した書類"
        Appearance87.TextHAlignAsString = "Left"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblChushaku1.Appearance = Appearance87
        Me.lblChushaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushaku1.Location = New System.Drawing.Point(36, 997)
        Me.lblChushaku1.Name = "lblChushaku1"
        Me.lblChushaku1.Size = New System.Drawing.Size(600, 23)
        Me.lblChushaku1.TabIndex = 0
        Me.lblChushaku1.Text = "　この請求書が次の場合に該当するときは、次のものを添付してください。"
        Me.txtKampuKinyuYubinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Inset
        Me.txtKampuKinyuYubinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuYubinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuYubinName.Location = New System.Drawing.Point(544, 960)
        Me.txtKampuKinyuYubinName.MaxLength = 20
        Me.txtKampuKinyuYubinName.Name = "txtKampuKinyuYubinName"
        Me.txtKampuKinyuYubinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuYubinName.Size = New System.Drawing.Size(128, 20)
        Me.txtKampuKinyuYubinName.TabIndex = 36
        Me.txtKampuKinyuYubinName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuYubinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuYubinName.Appearance = Appearance7
        Me.lblKampuKinyuYubinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuYubinName.Location = New System.Drawing.Point(456, 962)
        Me.lblKampuKinyuYubinName.Name = "lblKampuKinyuYubinName"
        Me.lblKampuKinyuYubinName.Size = New System.Drawing.Size(88, 16)
        Me.lblKampuKinyuYubinName.TabIndex = 0
        Me.lblKampuKinyuYubinName.Text = "　 郵便局名等"
        Me.txtKampuKinyuYuchoNumber.ControlEffect = GrapeCity.Win.Input.ControlEffect.Inset
        Me.txtKampuKinyuYuchoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuYuchoNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuYuchoNumber.Location = New System.Drawing.Point(664, 906)
        Me.txtKampuKinyuYuchoNumber.MaxLength = 8
        Me.txtKampuKinyuYuchoNumber.Name = "txtKampuKinyuYuchoNumber"
        Me.txtKampuKinyuYuchoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuYuchoNumber.Size = New System.Drawing.Size(56, 20)
        Me.txtKampuKinyuYuchoNumber.TabIndex = 35
        Me.txtKampuKinyuYuchoNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuYuchoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblHyphen.Appearance = Appearance19
        Me.lblHyphen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyphen.Location = New System.Drawing.Point(648, 908)
        Me.lblHyphen.Name = "lblHyphen"
        Me.lblHyphen.Size = New System.Drawing.Size(8, 16)
        Me.lblHyphen.TabIndex = 0
        Me.lblHyphen.Text = "－"
        Me.txtKampuKinyuYuchoSign.ControlEffect = GrapeCity.Win.Input.ControlEffect.Inset
        Me.txtKampuKinyuYuchoSign.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuYuchoSign.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuYuchoSign.Location = New System.Drawing.Point(600, 906)
        Me.txtKampuKinyuYuchoSign.MaxLength = 5
        Me.txtKampuKinyuYuchoSign.Name = "txtKampuKinyuYuchoSign"
        Me.txtKampuKinyuYuchoSign.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuYuchoSign.Size = New System.Drawing.Size(40, 20)
        Me.txtKampuKinyuYuchoSign.TabIndex = 34
        Me.txtKampuKinyuYuchoSign.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuYuchoSign.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuYubinChokinNumber.Appearance = Appearance16
        Me.lblKampuKinyuYubinChokinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuYubinChokinNumber.Location = New System.Drawing.Point(456, 908)
        Me.lblKampuKinyuYubinChokinNumber.Name = "lblKampuKinyuYubinChokinNumber"
        Me.lblKampuKinyuYubinChokinNumber.Size = New System.Drawing.Size(136, 16)
        Me.lblKampuKinyuYubinChokinNumber.TabIndex = 0
        Me.lblKampuKinyuYubinChokinNumber.Text = "　 貯金口座の記号番号"
        Me.lblKampuYubinMadoguchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuYubinMadoguchi.Location = New System.Drawing.Point(456, 938)
        Me.lblKampuYubinMadoguchi.Name = "lblKampuYubinMadoguchi"
        Me.lblKampuYubinMadoguchi.Size = New System.Drawing.Size(272, 16)
        Me.lblKampuYubinMadoguchi.TabIndex = 0
        Me.lblKampuYubinMadoguchi.Text = "３ 郵便局等の窓口での受け取りを希望する場合"
        Me.lblKampuYubinChokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuYubinChokin.Location = New System.Drawing.Point(456, 884)
        Me.lblKampuYubinChokin.Name = "lblKampuYubinChokin"
        Me.lblKampuYubinChokin.Size = New System.Drawing.Size(296, 16)
        Me.lblKampuYubinChokin.TabIndex = 0
        Me.lblKampuYubinChokin.Text = "２ ゆうちょ銀行の貯金口座に振込みを希望する場合"
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine43.Location = New System.Drawing.Point(2, 988)
    End Sub

End Class
