Partial Public Class frmHtsB16x06
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim lblSubTitle2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel17Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel16Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel15Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel14Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel13Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine18Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine17Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine16Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine15Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine14Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine135Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine134Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine133Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine132Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine131Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel12Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel11Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel10Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine13Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel9Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine123Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine122Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine121Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel8Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine12Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel7Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine11Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim NumberLabel6Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine102Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine101Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine9Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine8Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine7Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNo5Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine6Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNo4Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine5Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNo3Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNo2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine4Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine3Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNo1Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKintoLine1Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection11 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB16x06))
        Dim SheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim lblSubTitle1Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim gpbKoteiGuideHeaderAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.pnlKurikoshiShokyaku = New Framework.UI.JalnorexPanel()
        Me.JalnorexLine16 = New Framework.UI.JalnorexLine()
        Me.lblSubTitle2 = New Framework.UI.JalnorexLabel()
        Me.NumberLabel17 = New Framework.UI.JalnorexLabel()
        Me.NumberLabel16 = New Framework.UI.JalnorexLabel()
        Me.NumberLabel15 = New Framework.UI.JalnorexLabel()
        Me.NumberLabel14 = New Framework.UI.JalnorexLabel()
        Me.NumberLabel13 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine18 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine17 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine16 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine15 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine14 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine49 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine135 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine134 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine133 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine132 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine131 = New Framework.UI.JalnorexLabel()
        Me.NumberLabel12 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine42 = New Framework.UI.JalnorexLine()
        Me.NumberLabel11 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine41 = New Framework.UI.JalnorexLine()
        Me.NumberLabel10 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine13 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Framework.UI.JalnorexLine()
        Me.NumberLabel9 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine35 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine123 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine122 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine121 = New Framework.UI.JalnorexLabel()
        Me.NumberLabel8 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine34 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine12 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Framework.UI.JalnorexLine()
        Me.NumberLabel7 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine11 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Framework.UI.JalnorexLine()
        Me.NumberLabel6 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine102 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine101 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine28 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine9 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine8 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine7 = New Framework.UI.JalnorexLabel()
        Me.lblNo5 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine6 = New Framework.UI.JalnorexLabel()
        Me.lblNo4 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine17 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine5 = New Framework.UI.JalnorexLabel()
        Me.lblNo3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Framework.UI.JalnorexLine()
        Me.lblNo2 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine4 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine()
        Me.lblNo1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine()
        Me.dgdKintoShokyakuGokei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKintoShokyakuGokei = New Framework.UI.JalnorexSheetEx()
        Me.dgdKintoShokyaku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKintoShokyaku = New Framework.UI.JalnorexSheetEx()
        Me.lblSubTitle1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.pnlKurikoshiShokyaku.SuspendLayout()
        Me.dgdKintoShokyakuGokei.SuspendLayout()
        CType(Me.shtKintoShokyakuGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKintoShokyaku.SuspendLayout()
        CType(Me.shtKintoShokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(400, 16)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "別表十六(六)　繰延資産の償却額の計算に関する明細書"
        '
        'pnlKurikoshiShokyaku
        '
        Me.pnlKurikoshiShokyaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKurikoshiShokyaku.AutoScroll = True
        Me.pnlKurikoshiShokyaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine16)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblSubTitle2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel17)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel16)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel15)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel14)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel13)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine18)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine17)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine16)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine15)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine14)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine48)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine47)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine46)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine45)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine44)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine26)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine43)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine25)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine24)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine135)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine134)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine133)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine132)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine131)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel12)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine42)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel11)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine41)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel10)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine40)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine13)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine39)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine38)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine37)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine36)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel9)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine35)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine123)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine122)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine121)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel8)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine34)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine12)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel7)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine11)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine30)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine29)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.NumberLabel6)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine102)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine101)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine28)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine27)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine9)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine23)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine22)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine8)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine21)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine20)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine7)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo5)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine19)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine18)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine6)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo4)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine17)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine15)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine5)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo3)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine14)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine4)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine12)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine3)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.dgdKintoShokyakuGokei)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.dgdKintoShokyaku)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblSubTitle1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine3)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine1)
        Me.pnlKurikoshiShokyaku.Location = New System.Drawing.Point(8, 33)
        Me.pnlKurikoshiShokyaku.Name = "pnlKurikoshiShokyaku"
        Me.pnlKurikoshiShokyaku.Size = New System.Drawing.Size(827, 472)
        Me.pnlKurikoshiShokyaku.TabIndex = 0
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 978)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(810, 2)
        Me.JalnorexLine16.TabIndex = 1504
        Me.JalnorexLine16.TabStop = False
        '
        'lblSubTitle2
        '
        lblSubTitle2Appearance.TextVAlignAsString = "Middle"
        Me.lblSubTitle2.Appearance = lblSubTitle2Appearance
        Me.lblSubTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle2.Location = New System.Drawing.Point(176, 711)
        Me.lblSubTitle2.Name = "lblSubTitle2"
        Me.lblSubTitle2.Size = New System.Drawing.Size(511, 29)
        Me.lblSubTitle2.TabIndex = 2475
        Me.lblSubTitle2.Text = "Ⅱ　一時償却が認められる繰延資産の償却額の計算に関する明細書"
        '
        'NumberLabel17
        '
        NumberLabel17Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel17.Appearance = NumberLabel17Appearance
        Me.NumberLabel17.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel17.JustifyFull = True
        Me.NumberLabel17.Location = New System.Drawing.Point(272, 923)
        Me.NumberLabel17.Name = "lblNo17"
        Me.NumberLabel17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel17.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel17.TabIndex = 2474
        Me.NumberLabel17.Text = "17"
        '
        'NumberLabel16
        '
        NumberLabel16Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel16.Appearance = NumberLabel16Appearance
        Me.NumberLabel16.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel16.JustifyFull = True
        Me.NumberLabel16.Location = New System.Drawing.Point(272, 886)
        Me.NumberLabel16.Name = "lblNo16"
        Me.NumberLabel16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel16.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel16.TabIndex = 2473
        Me.NumberLabel16.Text = "16"
        '
        'NumberLabel15
        '
        NumberLabel15Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel15.Appearance = NumberLabel15Appearance
        Me.NumberLabel15.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel15.JustifyFull = True
        Me.NumberLabel15.Location = New System.Drawing.Point(272, 834)
        Me.NumberLabel15.Name = "lblNo15"
        Me.NumberLabel15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel15.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel15.TabIndex = 2472
        Me.NumberLabel15.Text = "15"
        '
        'NumberLabel14
        '
        NumberLabel14Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel14.Appearance = NumberLabel14Appearance
        Me.NumberLabel14.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel14.JustifyFull = True
        Me.NumberLabel14.Location = New System.Drawing.Point(272, 783)
        Me.NumberLabel14.Name = "lblNo14"
        Me.NumberLabel14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel14.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel14.TabIndex = 2471
        Me.NumberLabel14.Text = "14"
        '
        'NumberLabel13
        '
        NumberLabel13Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel13.Appearance = NumberLabel13Appearance
        Me.NumberLabel13.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel13.JustifyFull = True
        Me.NumberLabel13.Location = New System.Drawing.Point(272, 744)
        Me.NumberLabel13.Name = "lblNo13"
        Me.NumberLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel13.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel13.TabIndex = 2470
        Me.NumberLabel13.Text = "13"
        '
        'lblKintoLine18
        '
        lblKintoLine18Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine18.Appearance = lblKintoLine18Appearance
        Me.lblKintoLine18.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine18.JustifyFull = True
        Me.lblKintoLine18.Location = New System.Drawing.Point(16, 923)
        Me.lblKintoLine18.Name = "lblKintoLine18"
        Me.lblKintoLine18.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine18.TabIndex = 2469
        Me.lblKintoLine18.Text = "期末現在の帳簿価額"
        Me.lblKintoLine18.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine17
        '
        lblKintoLine17Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine17.Appearance = lblKintoLine17Appearance
        Me.lblKintoLine17.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine17.JustifyFull = True
        Me.lblKintoLine17.Location = New System.Drawing.Point(32, 886)
        Me.lblKintoLine17.Name = "lblKintoLine17"
        Me.lblKintoLine17.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine17.TabIndex = 2468
        Me.lblKintoLine17.Text = "当期償却額"
        Me.lblKintoLine17.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine16
        '
        lblKintoLine16Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine16.Appearance = lblKintoLine16Appearance
        Me.lblKintoLine16.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine16.JustifyFull = True
        Me.lblKintoLine16.Location = New System.Drawing.Point(16, 832)
        Me.lblKintoLine16.Name = "lblKintoLine16"
        Me.lblKintoLine16.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine16.TabIndex = 2467
        Me.lblKintoLine16.Text = "前期までに償却した金額"
        Me.lblKintoLine16.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine15
        '
        lblKintoLine15Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine15.Appearance = lblKintoLine15Appearance
        Me.lblKintoLine15.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine15.JustifyFull = True
        Me.lblKintoLine15.Location = New System.Drawing.Point(16, 783)
        Me.lblKintoLine15.Name = "lblKintoLine15"
        Me.lblKintoLine15.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine15.TabIndex = 2466
        Me.lblKintoLine15.Text = "支出した金額"
        Me.lblKintoLine15.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine14
        '
        lblKintoLine14Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine14.Appearance = lblKintoLine14Appearance
        Me.lblKintoLine14.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine14.JustifyFull = True
        Me.lblKintoLine14.Location = New System.Drawing.Point(16, 744)
        Me.lblKintoLine14.Name = "lblKintoLine14"
        Me.lblKintoLine14.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine14.TabIndex = 2465
        Me.lblKintoLine14.Text = "繰延資産の種類"
        Me.lblKintoLine14.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine49.Location = New System.Drawing.Point(269, 920)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine49.TabIndex = 2464
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine48.Location = New System.Drawing.Point(269, 880)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine48.TabIndex = 2463
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine47.Location = New System.Drawing.Point(269, 821)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 59)
        Me.JalnorexLine47.TabIndex = 2462
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine46.Location = New System.Drawing.Point(269, 780)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine46.TabIndex = 2461
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine45.Location = New System.Drawing.Point(269, 740)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine45.TabIndex = 2460
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(1, 960)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine44.TabIndex = 2459
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(1, 920)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine26.TabIndex = 2458
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(1, 880)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine43.TabIndex = 2457
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(1, 820)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine25.TabIndex = 2455
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(1, 780)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine24.TabIndex = 2454
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(1, 740)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine4.TabIndex = 2453
        Me.JalnorexLine4.TabStop = False
        '
        'lblKintoLine135
        '
        lblKintoLine135Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine135.Appearance = lblKintoLine135Appearance
        Me.lblKintoLine135.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine135.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine135.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine135.Location = New System.Drawing.Point(106, 691)
        Me.lblKintoLine135.Name = "lblKintoLine135"
        Me.lblKintoLine135.Size = New System.Drawing.Size(104, 16)
        Me.lblKintoLine135.TabIndex = 2451
        Me.lblKintoLine135.Text = "(9)+(10)-(11)"
        Me.lblKintoLine135.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine134
        '
        lblKintoLine134Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine134.Appearance = lblKintoLine134Appearance
        Me.lblKintoLine134.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine134.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine134.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine134.JustifyFull = True
        Me.lblKintoLine134.Location = New System.Drawing.Point(45, 671)
        Me.lblKintoLine134.Name = "lblKintoLine134"
        Me.lblKintoLine134.Size = New System.Drawing.Size(208, 24)
        Me.lblKintoLine134.TabIndex = 2450
        Me.lblKintoLine134.Text = "翌期への繰越額"
        Me.lblKintoLine134.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine133
        '
        lblKintoLine133Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine133.Appearance = lblKintoLine133Appearance
        Me.lblKintoLine133.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine133.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine133.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine133.Location = New System.Drawing.Point(50, 651)
        Me.lblKintoLine133.Name = "lblKintoLine133"
        Me.lblKintoLine133.Size = New System.Drawing.Size(208, 16)
        Me.lblKintoLine133.TabIndex = 2449
        Me.lblKintoLine133.Text = "((8)と(10)のうち少ない金額)"
        Me.lblKintoLine133.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine132
        '
        lblKintoLine132Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine132.Appearance = lblKintoLine132Appearance
        Me.lblKintoLine132.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine132.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine132.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine132.JustifyFull = True
        Me.lblKintoLine132.Location = New System.Drawing.Point(45, 631)
        Me.lblKintoLine132.Name = "lblKintoLine132"
        Me.lblKintoLine132.Size = New System.Drawing.Size(208, 24)
        Me.lblKintoLine132.TabIndex = 2448
        Me.lblKintoLine132.Text = "同上のうち当期損金認容額"
        Me.lblKintoLine132.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine131
        '
        lblKintoLine131Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine131.Appearance = lblKintoLine131Appearance
        Me.lblKintoLine131.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine131.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine131.JustifyFull = True
        Me.lblKintoLine131.Location = New System.Drawing.Point(45, 584)
        Me.lblKintoLine131.Name = "lblKintoLine131"
        Me.lblKintoLine131.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine131.TabIndex = 2447
        Me.lblKintoLine131.Text = "前期からの繰越額"
        Me.lblKintoLine131.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'NumberLabel12
        '
        NumberLabel12Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel12.Appearance = NumberLabel12Appearance
        Me.NumberLabel12.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel12.JustifyFull = True
        Me.NumberLabel12.Location = New System.Drawing.Point(272, 673)
        Me.NumberLabel12.Name = "lblNo12"
        Me.NumberLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel12.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel12.TabIndex = 2446
        Me.NumberLabel12.Text = "12"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine42.Location = New System.Drawing.Point(269, 671)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine42.TabIndex = 2445
        Me.JalnorexLine42.TabStop = False
        '
        'NumberLabel11
        '
        NumberLabel11Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel11.Appearance = NumberLabel11Appearance
        Me.NumberLabel11.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel11.JustifyFull = True
        Me.NumberLabel11.Location = New System.Drawing.Point(272, 633)
        Me.NumberLabel11.Name = "lblNo11"
        Me.NumberLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel11.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel11.TabIndex = 2444
        Me.NumberLabel11.Text = "11"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine41.Location = New System.Drawing.Point(269, 631)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine41.TabIndex = 2443
        Me.JalnorexLine41.TabStop = False
        '
        'NumberLabel10
        '
        NumberLabel10Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel10.Appearance = NumberLabel10Appearance
        Me.NumberLabel10.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel10.JustifyFull = True
        Me.NumberLabel10.Location = New System.Drawing.Point(272, 583)
        Me.NumberLabel10.Name = "lblNo10"
        Me.NumberLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel10.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel10.TabIndex = 2442
        Me.NumberLabel10.Text = "10"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine40.Location = New System.Drawing.Point(269, 571)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 59)
        Me.JalnorexLine40.TabIndex = 2441
        Me.JalnorexLine40.TabStop = False
        '
        'lblKintoLine13
        '
        lblKintoLine13Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine13.Appearance = lblKintoLine13Appearance
        Me.lblKintoLine13.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine13.Location = New System.Drawing.Point(5, 576)
        Me.lblKintoLine13.Name = "lblKintoLine13"
        Me.lblKintoLine13.Size = New System.Drawing.Size(17, 128)
        Me.lblKintoLine13.TabIndex = 2440
        Me.lblKintoLine13.Text = "償 却 超 過 額"
        Me.lblKintoLine13.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(25, 670)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine39.TabIndex = 2439
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(25, 630)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine38.TabIndex = 2438
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine37.Location = New System.Drawing.Point(24, 570)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 140)
        Me.JalnorexLine37.TabIndex = 2437
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(1, 710)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine36.TabIndex = 2436
        Me.JalnorexLine36.TabStop = False
        '
        'NumberLabel9
        '
        NumberLabel9Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel9.Appearance = NumberLabel9Appearance
        Me.NumberLabel9.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel9.JustifyFull = True
        Me.NumberLabel9.Location = New System.Drawing.Point(275, 534)
        Me.NumberLabel9.Name = "lblNo9"
        Me.NumberLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel9.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel9.TabIndex = 2435
        Me.NumberLabel9.Text = "9"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine35.Location = New System.Drawing.Point(269, 530)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine35.TabIndex = 2434
        Me.JalnorexLine35.TabStop = False
        '
        'lblKintoLine123
        '
        lblKintoLine123Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine123.Appearance = lblKintoLine123Appearance
        Me.lblKintoLine123.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine123.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine123.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine123.JustifyFull = True
        Me.lblKintoLine123.Location = New System.Drawing.Point(45, 535)
        Me.lblKintoLine123.Name = "lblKintoLine123"
        Me.lblKintoLine123.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine123.TabIndex = 2433
        Me.lblKintoLine123.Text = "償却超過額"
        Me.lblKintoLine123.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine122
        '
        lblKintoLine122Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine122.Appearance = lblKintoLine122Appearance
        Me.lblKintoLine122.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine122.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine122.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine122.Location = New System.Drawing.Point(119, 511)
        Me.lblKintoLine122.Name = "lblKintoLine122"
        Me.lblKintoLine122.Size = New System.Drawing.Size(62, 19)
        Me.lblKintoLine122.TabIndex = 2432
        Me.lblKintoLine122.Text = "(6)－(7)"
        Me.lblKintoLine122.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine121
        '
        lblKintoLine121Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine121.Appearance = lblKintoLine121Appearance
        Me.lblKintoLine121.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine121.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine121.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine121.JustifyFull = True
        Me.lblKintoLine121.Location = New System.Drawing.Point(45, 493)
        Me.lblKintoLine121.Name = "lblKintoLine121"
        Me.lblKintoLine121.Size = New System.Drawing.Size(208, 19)
        Me.lblKintoLine121.TabIndex = 2431
        Me.lblKintoLine121.Text = "償却不足額"
        Me.lblKintoLine121.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'NumberLabel8
        '
        NumberLabel8Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel8.Appearance = NumberLabel8Appearance
        Me.NumberLabel8.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel8.JustifyFull = True
        Me.NumberLabel8.Location = New System.Drawing.Point(275, 494)
        Me.NumberLabel8.Name = "lblNo8"
        Me.NumberLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel8.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel8.TabIndex = 2430
        Me.NumberLabel8.Text = "8"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine34.Location = New System.Drawing.Point(269, 490)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine34.TabIndex = 2429
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(25, 530)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine33.TabIndex = 2428
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(1, 570)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine32.TabIndex = 2427
        Me.JalnorexLine32.TabStop = False
        '
        'lblKintoLine12
        '
        lblKintoLine12Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine12.Appearance = lblKintoLine12Appearance
        Me.lblKintoLine12.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine12.Location = New System.Drawing.Point(5, 498)
        Me.lblKintoLine12.Name = "lblKintoLine12"
        Me.lblKintoLine12.Size = New System.Drawing.Size(17, 64)
        Me.lblKintoLine12.TabIndex = 2426
        Me.lblKintoLine12.Text = "差 引"
        Me.lblKintoLine12.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine31.Location = New System.Drawing.Point(24, 491)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine31.TabIndex = 2425
        Me.JalnorexLine31.TabStop = False
        '
        'NumberLabel7
        '
        NumberLabel7Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel7.Appearance = NumberLabel7Appearance
        Me.NumberLabel7.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel7.JustifyFull = True
        Me.NumberLabel7.Location = New System.Drawing.Point(275, 454)
        Me.NumberLabel7.Name = "lblNo7"
        Me.NumberLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel7.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel7.TabIndex = 2424
        Me.NumberLabel7.Text = "7"
        '
        'lblKintoLine11
        '
        lblKintoLine11Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine11.Appearance = lblKintoLine11Appearance
        Me.lblKintoLine11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine11.JustifyFull = True
        Me.lblKintoLine11.Location = New System.Drawing.Point(32, 455)
        Me.lblKintoLine11.Name = "lblKintoLine11"
        Me.lblKintoLine11.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine11.TabIndex = 2423
        Me.lblKintoLine11.Text = "当期償却額"
        Me.lblKintoLine11.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine30.Location = New System.Drawing.Point(269, 451)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine30.TabIndex = 2422
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(1, 490)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine29.TabIndex = 2421
        Me.JalnorexLine29.TabStop = False
        '
        'NumberLabel6
        '
        NumberLabel6Appearance.TextVAlignAsString = "Middle"
        Me.NumberLabel6.Appearance = NumberLabel6Appearance
        Me.NumberLabel6.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.NumberLabel6.JustifyFull = True
        Me.NumberLabel6.Location = New System.Drawing.Point(275, 413)
        Me.NumberLabel6.Name = "lblNo6"
        Me.NumberLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberLabel6.Size = New System.Drawing.Size(16, 34)
        Me.NumberLabel6.TabIndex = 2420
        Me.NumberLabel6.Text = "6"
        '
        'lblKintoLine102
        '
        lblKintoLine102Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine102.Appearance = lblKintoLine102Appearance
        Me.lblKintoLine102.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine102.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine102.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine102.Location = New System.Drawing.Point(94, 430)
        Me.lblKintoLine102.Name = "lblKintoLine102"
        Me.lblKintoLine102.Size = New System.Drawing.Size(88, 19)
        Me.lblKintoLine102.TabIndex = 2419
        Me.lblKintoLine102.Text = "(3)×(5)/(4)"
        Me.lblKintoLine102.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine101
        '
        lblKintoLine101Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine101.Appearance = lblKintoLine101Appearance
        Me.lblKintoLine101.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine101.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine101.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine101.Location = New System.Drawing.Point(32, 414)
        Me.lblKintoLine101.Name = "lblKintoLine101"
        Me.lblKintoLine101.Size = New System.Drawing.Size(208, 19)
        Me.lblKintoLine101.TabIndex = 2418
        Me.lblKintoLine101.Text = "  当 期 分 の 償 却 限 度 額"
        Me.lblKintoLine101.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine28.Location = New System.Drawing.Point(269, 410)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine28.TabIndex = 2417
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(1, 450)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine27.TabIndex = 2416
        Me.JalnorexLine27.TabStop = False
        '
        'lblKintoLine9
        '
        lblKintoLine9Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine9.Appearance = lblKintoLine9Appearance
        Me.lblKintoLine9.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine9.JustifyFull = True
        Me.lblKintoLine9.Location = New System.Drawing.Point(16, 375)
        Me.lblKintoLine9.Name = "lblKintoLine9"
        Me.lblKintoLine9.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine9.TabIndex = 2415
        Me.lblKintoLine9.Text = "前期までに償却した月数"
        Me.lblKintoLine9.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine23.Location = New System.Drawing.Point(269, 370)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine23.TabIndex = 2414
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(1, 410)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine22.TabIndex = 2413
        Me.JalnorexLine22.TabStop = False
        '
        'lblKintoLine8
        '
        lblKintoLine8Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine8.Appearance = lblKintoLine8Appearance
        Me.lblKintoLine8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine8.JustifyFull = True
        Me.lblKintoLine8.Location = New System.Drawing.Point(16, 335)
        Me.lblKintoLine8.Name = "lblKintoLine8"
        Me.lblKintoLine8.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine8.TabIndex = 2412
        Me.lblKintoLine8.Text = "前期までに償却した額"
        Me.lblKintoLine8.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine21.Location = New System.Drawing.Point(269, 331)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine21.TabIndex = 2411
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(1, 370)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine20.TabIndex = 2410
        Me.JalnorexLine20.TabStop = False
        '
        'lblKintoLine7
        '
        lblKintoLine7Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine7.Appearance = lblKintoLine7Appearance
        Me.lblKintoLine7.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine7.Location = New System.Drawing.Point(32, 293)
        Me.lblKintoLine7.Name = "lblKintoLine7"
        Me.lblKintoLine7.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine7.TabIndex = 2409
        Me.lblKintoLine7.Text = "当 期 の 期 間 の う ち に 含 ま れ る 償 却 期 間 の 月 数"
        Me.lblKintoLine7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblNo5
        '
        lblNo5Appearance.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = lblNo5Appearance
        Me.lblNo5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo5.JustifyFull = True
        Me.lblNo5.Location = New System.Drawing.Point(275, 294)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo5.Size = New System.Drawing.Size(16, 34)
        Me.lblNo5.TabIndex = 2408
        Me.lblNo5.Text = "5"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine19.Location = New System.Drawing.Point(269, 290)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine19.TabIndex = 2407
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(1, 330)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine18.TabIndex = 2406
        Me.JalnorexLine18.TabStop = False
        '
        'lblKintoLine6
        '
        lblKintoLine6Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine6.Appearance = lblKintoLine6Appearance
        Me.lblKintoLine6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine6.JustifyFull = True
        Me.lblKintoLine6.Location = New System.Drawing.Point(16, 255)
        Me.lblKintoLine6.Name = "lblKintoLine6"
        Me.lblKintoLine6.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine6.TabIndex = 2405
        Me.lblKintoLine6.Text = "償却期間の月数"
        Me.lblKintoLine6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblNo4
        '
        lblNo4Appearance.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = lblNo4Appearance
        Me.lblNo4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo4.JustifyFull = True
        Me.lblNo4.Location = New System.Drawing.Point(275, 253)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo4.Size = New System.Drawing.Size(16, 34)
        Me.lblNo4.TabIndex = 2404
        Me.lblNo4.Text = "4"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine17.Location = New System.Drawing.Point(269, 251)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine17.TabIndex = 2403
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(1, 290)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine15.TabIndex = 2402
        Me.JalnorexLine15.TabStop = False
        '
        'lblKintoLine5
        '
        lblKintoLine5Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine5.Appearance = lblKintoLine5Appearance
        Me.lblKintoLine5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine5.JustifyFull = True
        Me.lblKintoLine5.Location = New System.Drawing.Point(16, 215)
        Me.lblKintoLine5.Name = "lblKintoLine5"
        Me.lblKintoLine5.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine5.TabIndex = 2401
        Me.lblKintoLine5.Text = "支出した金額"
        Me.lblKintoLine5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblNo3
        '
        lblNo3Appearance.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = lblNo3Appearance
        Me.lblNo3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo3.JustifyFull = True
        Me.lblNo3.Location = New System.Drawing.Point(275, 211)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo3.Size = New System.Drawing.Size(16, 34)
        Me.lblNo3.TabIndex = 2400
        Me.lblNo3.Text = "3"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine14.Location = New System.Drawing.Point(269, 210)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine14.TabIndex = 2399
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(1, ScrollMidValue)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine13.TabIndex = 2398
        Me.JalnorexLine13.TabStop = False
        '
        'lblNo2
        '
        lblNo2Appearance.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = lblNo2Appearance
        Me.lblNo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo2.JustifyFull = True
        Me.lblNo2.Location = New System.Drawing.Point(275, 174)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo2.Size = New System.Drawing.Size(16, 34)
        Me.lblNo2.TabIndex = 2397
        Me.lblNo2.Text = "2"
        '
        'lblKintoLine4
        '
        lblKintoLine4Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine4.Appearance = lblKintoLine4Appearance
        Me.lblKintoLine4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine4.JustifyFull = True
        Me.lblKintoLine4.Location = New System.Drawing.Point(16, 175)
        Me.lblKintoLine4.Name = "lblKintoLine4"
        Me.lblKintoLine4.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine4.TabIndex = 2396
        Me.lblKintoLine4.Text = "支出した年月"
        Me.lblKintoLine4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine12.Location = New System.Drawing.Point(269, 171)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine12.TabIndex = 2395
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(1, 210)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine10.TabIndex = 2394
        Me.JalnorexLine10.TabStop = False
        '
        'lblKintoLine3
        '
        lblKintoLine3Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine3.Appearance = lblKintoLine3Appearance
        Me.lblKintoLine3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine3.JustifyFull = True
        Me.lblKintoLine3.Location = New System.Drawing.Point(16, 135)
        Me.lblKintoLine3.Name = "lblKintoLine3"
        Me.lblKintoLine3.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine3.TabIndex = 2393
        Me.lblKintoLine3.Text = "繰延資産の種類"
        Me.lblKintoLine3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(1, 170)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine9.TabIndex = 2392
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine8.Location = New System.Drawing.Point(269, 131)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine8.TabIndex = 2391
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(1, 130)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine7.TabIndex = 2390
        Me.JalnorexLine7.TabStop = False
        '
        'lblKintoLine2
        '
        lblKintoLine2Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine2.Appearance = lblKintoLine2Appearance
        Me.lblKintoLine2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine2.JustifyFull = True
        Me.lblKintoLine2.Location = New System.Drawing.Point(52, 95)
        Me.lblKintoLine2.Name = "lblKintoLine2"
        Me.lblKintoLine2.Size = New System.Drawing.Size(186, 34)
        Me.lblKintoLine2.TabIndex = 2389
        Me.lblKintoLine2.Text = "端数処理"
        Me.lblKintoLine2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(1, 90)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine6.TabIndex = 2388
        Me.JalnorexLine6.TabStop = False
        '
        'lblNo1
        '
        lblNo1Appearance.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = lblNo1Appearance
        Me.lblNo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo1.JustifyFull = True
        Me.lblNo1.Location = New System.Drawing.Point(275, 134)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo1.Size = New System.Drawing.Size(16, 34)
        Me.lblNo1.TabIndex = 2387
        Me.lblNo1.Text = "1"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(1, 50)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine5.TabIndex = 2386
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(1, 32)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine11.TabIndex = 2385
        Me.JalnorexLine11.TabStop = False
        '
        'lblKintoLine1
        '
        lblKintoLine1Appearance.TextVAlignAsString = "Middle"
        Me.lblKintoLine1.Appearance = lblKintoLine1Appearance
        Me.lblKintoLine1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine1.JustifyFull = True
        Me.lblKintoLine1.Location = New System.Drawing.Point(52, 55)
        Me.lblKintoLine1.Name = "lblKintoLine1"
        Me.lblKintoLine1.Size = New System.Drawing.Size(186, 34)
        Me.lblKintoLine1.TabIndex = 1749
        Me.lblKintoLine1.Text = "入力方式"
        Me.lblKintoLine1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 979)
        Me.JalnorexLine2.TabIndex = 1179
        Me.JalnorexLine2.TabStop = False
        '
        'dgdKintoShokyakuGokei
        '
        Me.dgdKintoShokyakuGokei.AllowTabsResize = False
        Me.dgdKintoShokyakuGokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdKintoShokyakuGokei.Controls.Add(Me.shtKintoShokyakuGokei)
        Me.dgdKintoShokyakuGokei.KeepHighlighted = False
        Me.dgdKintoShokyakuGokei.Location = New System.Drawing.Point(680, 32)
        Me.dgdKintoShokyakuGokei.Name = "dgdKintoShokyakuGokei"
        Me.dgdKintoShokyakuGokei.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdKintoShokyakuGokei.ShowTabs = False
        Me.dgdKintoShokyakuGokei.Size = New System.Drawing.Size(129, 947)
        Me.dgdKintoShokyakuGokei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKintoShokyakuGokei.TabIndex = 1
        '
        'shtKintoShokyakuGokei
        '
        Me.shtKintoShokyakuGokei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKintoShokyakuGokei.AutoScroll = True
        Me.shtKintoShokyakuGokei.CustomToolTipInfo = SheetToolTipDataCollection11
        Me.shtKintoShokyakuGokei.Data = CType(resources.GetObject("shtKintoShokyakuGokei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKintoShokyakuGokei.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Help
        Me.shtKintoShokyakuGokei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKintoShokyakuGokei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKintoShokyakuGokei.Location = New System.Drawing.Point(1, 1)
        Me.shtKintoShokyakuGokei.Name = "shtKintoShokyakuGokei"
        Me.shtKintoShokyakuGokei.Size = New System.Drawing.Size(127, 928)
        Me.shtKintoShokyakuGokei.TabIndex = 1
        Me.shtKintoShokyakuGokei.TabStop = False
        Me.shtKintoShokyakuGokei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdKintoShokyaku
        '
        Me.dgdKintoShokyaku.AllowTabsResize = False
        Me.dgdKintoShokyaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdKintoShokyaku.Controls.Add(Me.shtKintoShokyaku)
        Me.dgdKintoShokyaku.KeepHighlighted = False
        Me.dgdKintoShokyaku.Location = New System.Drawing.Point(291, 32)
        Me.dgdKintoShokyaku.Name = "dgdKintoShokyaku"
        Me.dgdKintoShokyaku.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdKintoShokyaku.ShowTabs = False
        Me.dgdKintoShokyaku.Size = New System.Drawing.Size(392, 947)
        Me.dgdKintoShokyaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKintoShokyaku.TabIndex = 0
        '
        'shtKintoShokyaku
        '
        Me.shtKintoShokyaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKintoShokyaku.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtKintoShokyaku.Data = CType(resources.GetObject("shtKintoShokyaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKintoShokyaku.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtKintoShokyaku.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Help
        Me.shtKintoShokyaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKintoShokyaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKintoShokyaku.Location = New System.Drawing.Point(1, 1)
        Me.shtKintoShokyaku.Name = "shtKintoShokyaku"
        Me.shtKintoShokyaku.Size = New System.Drawing.Size(390, 928)
        Me.shtKintoShokyaku.TabIndex = 0
        Me.shtKintoShokyaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblSubTitle1
        '
        lblSubTitle1Appearance.TextHAlignAsString = "Center"
        lblSubTitle1Appearance.TextVAlignAsString = "Middle"
        Me.lblSubTitle1.Appearance = lblSubTitle1Appearance
        Me.lblSubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1.Location = New System.Drawing.Point(256, 8)
        Me.lblSubTitle1.Name = "lblSubTitle1"
        Me.lblSubTitle1.Size = New System.Drawing.Size(316, 17)
        Me.lblSubTitle1.TabIndex = 1599
        Me.lblSubTitle1.Text = "Ⅰ　均等償却を行う繰延資産の償却額の計算に関する明細書"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(808, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 979)
        Me.JalnorexLine3.TabIndex = 1429
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine1.TabIndex = 1177
        Me.JalnorexLine1.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        gpbKoteiGuideHeaderAppearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = gpbKoteiGuideHeaderAppearance1
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 104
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
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'frmHtsB16x06
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlKurikoshiShokyaku)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB16x06"
        Me.ReportClassName = New String() {"HtsB16x06Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlKurikoshiShokyaku, 0)
        Me.pnlKurikoshiShokyaku.ResumeLayout(False)
        Me.dgdKintoShokyakuGokei.ResumeLayout(False)
        CType(Me.shtKintoShokyakuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKintoShokyaku.ResumeLayout(False)
        CType(Me.shtKintoShokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
