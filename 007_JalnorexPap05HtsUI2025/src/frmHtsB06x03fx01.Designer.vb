Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB06x03fx01
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは、Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim JalnorexSheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x03fx01))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.lblCol5 = New Framework.UI.JalnorexLabel()
        Me.lblCol4 = New Framework.UI.JalnorexLabel()
        Me.lblCol3 = New Framework.UI.JalnorexLabel()
        Me.lblCol2 = New Framework.UI.JalnorexLabel()
        Me.lblCol1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Framework.UI.JalnorexLine()
        Me.lblKojoGendogakuShichosonZei = New Framework.UI.JalnorexLabel()
        Me.lblKojoGendogakuDofukenZei = New Framework.UI.JalnorexLabel()
        Me.lblZeiritsuShichosonZei = New Framework.UI.JalnorexLabel()
        Me.lblZeiritsuDofukenZei = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine()
        Me.lblKojoGendogaku = New Framework.UI.JalnorexLabel()
        Me.lblZeiritsu = New Framework.UI.JalnorexLabel()
        Me.lblKimatsuJugyoshaSu1 = New Framework.UI.JalnorexLabel()
        Me.lblAddress = New Framework.UI.JalnorexLabel()
        Me.lbltxtKimatsuJugyoshaSu2 = New Framework.UI.JalnorexLabel()
        Me.lbltxtKimatsuJugyoshaSu1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine()
        Me.lblYen1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine()
        Me.lblJigyoshoName = New Framework.UI.JalnorexLabel()
        Me.lblTokiRyuhoZenkiHaito1 = New Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.pnlKojoGendogakuMeisaisho = New Framework.UI.JalnorexPanel()
        Me.JalnorexLine13 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Framework.UI.JalnorexLine()
        Me.dgdKojoGendogakuMeisaisho = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKojoGendogakuMeisaisho = New Framework.UI.JalnorexSheetEx()
        Me.pnlKojoGendogakuMeisaiHeader = New Framework.UI.JalnorexPanel()
        Me.txtHojinzeiKojoGendogaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblKimatsuJugyoshaSu2 = New Framework.UI.JalnorexLabel()
        Me.txtKimatsuJugyoshaSu = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine56 = New Framework.UI.JalnorexLine()
        Me.lblPercent1 = New Framework.UI.JalnorexLabel()
        Me.lblNin2 = New Framework.UI.JalnorexLabel()
        Me.lblNin1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine()
        Me.lblNo2 = New Framework.UI.JalnorexLabel()
        Me.lblNo1 = New Framework.UI.JalnorexLabel()
        Me.lblYen3 = New Framework.UI.JalnorexLabel()
        Me.lblYen2 = New Framework.UI.JalnorexLabel()
        Me.lblPercent2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine58 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Framework.UI.JalnorexLine()
        Me.txtTotalShichosonZei = New Framework.UI.JalnorexNumericEditor()
        Me.pnlKojoGendogakuMeisaiHooter = New Framework.UI.JalnorexPanel()
        Me.txtTotalKimatsuJugyoshaSu = New Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine21 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Framework.UI.JalnorexLine()
        Me.lblTotal = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Framework.UI.JalnorexLine()
        Me.txtTotalDofukenZei = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine23 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Framework.UI.JalnorexLine()
        Me.lblNo28 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Framework.UI.JalnorexLine()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlKojoGendogakuMeisaisho.SuspendLayout()
        Me.dgdKojoGendogakuMeisaisho.SuspendLayout()
        CType(Me.shtKojoGendogakuMeisaisho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKojoGendogakuMeisaiHeader.SuspendLayout()
        CType(Me.txtHojinzeiKojoGendogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuJugyoshaSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalShichosonZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKojoGendogakuMeisaiHooter.SuspendLayout()
        CType(Me.txtTotalKimatsuJugyoshaSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDofukenZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(497, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "別表六(三)付表一　地方税の控除限度額の計算の特例に関する明細書"
        '
        'lblCol5
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblCol5.Appearance = Appearance1
        Me.lblCol5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCol5.Location = New System.Drawing.Point(708, 110)
        Me.lblCol5.Name = "lblCol5"
        Me.lblCol5.Size = New System.Drawing.Size(106, 15)
        Me.lblCol5.TabIndex = 1014
        Me.lblCol5.Text = "⑤"
        '
        'lblCol4
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblCol4.Appearance = Appearance2
        Me.lblCol4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCol4.Location = New System.Drawing.Point(598, 110)
        Me.lblCol4.Name = "lblCol4"
        Me.lblCol4.Size = New System.Drawing.Size(105, 15)
        Me.lblCol4.TabIndex = 1013
        Me.lblCol4.Text = "④"
        '
        'lblCol3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblCol3.Appearance = Appearance3
        Me.lblCol3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCol3.Location = New System.Drawing.Point(516, 110)
        Me.lblCol3.Name = "lblCol3"
        Me.lblCol3.Size = New System.Drawing.Size(77, 15)
        Me.lblCol3.TabIndex = 1012
        Me.lblCol3.Text = "③"
        '
        'lblCol2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblCol2.Appearance = Appearance4
        Me.lblCol2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCol2.Location = New System.Drawing.Point(436, 110)
        Me.lblCol2.Name = "lblCol2"
        Me.lblCol2.Size = New System.Drawing.Size(73, 15)
        Me.lblCol2.TabIndex = 1011
        Me.lblCol2.Text = "②"
        '
        'lblCol1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblCol1.Appearance = Appearance5
        Me.lblCol1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCol1.Location = New System.Drawing.Point(356, 110)
        Me.lblCol1.Name = "lblCol1"
        Me.lblCol1.Size = New System.Drawing.Size(74, 15)
        Me.lblCol1.TabIndex = 1010
        Me.lblCol1.Text = "①"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.MenueLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(353, 105)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(464, 1)
        Me.JalnorexLine15.TabIndex = 1009
        Me.JalnorexLine15.TabStop = False
        '
        'lblKojoGendogakuShichosonZei
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblKojoGendogakuShichosonZei.Appearance = Appearance6
        Me.lblKojoGendogakuShichosonZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogakuShichosonZei.JustifyFull = True
        Me.lblKojoGendogakuShichosonZei.Location = New System.Drawing.Point(706, 86)
        Me.lblKojoGendogakuShichosonZei.Name = "lblKojoGendogakuShichosonZei"
        Me.lblKojoGendogakuShichosonZei.Size = New System.Drawing.Size(109, 16)
        Me.lblKojoGendogakuShichosonZei.TabIndex = 1000
        Me.lblKojoGendogakuShichosonZei.Text = "市町村民税"
        '
        'lblKojoGendogakuDofukenZei
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblKojoGendogakuDofukenZei.Appearance = Appearance9
        Me.lblKojoGendogakuDofukenZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogakuDofukenZei.JustifyFull = True
        Me.lblKojoGendogakuDofukenZei.Location = New System.Drawing.Point(596, 86)
        Me.lblKojoGendogakuDofukenZei.Name = "lblKojoGendogakuDofukenZei"
        Me.lblKojoGendogakuDofukenZei.Size = New System.Drawing.Size(107, 16)
        Me.lblKojoGendogakuDofukenZei.TabIndex = 999
        Me.lblKojoGendogakuDofukenZei.Text = "道府県民税"
        '
        'lblZeiritsuShichosonZei
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuShichosonZei.Appearance = Appearance10
        Me.lblZeiritsuShichosonZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuShichosonZei.JustifyFull = True
        Me.lblZeiritsuShichosonZei.Location = New System.Drawing.Point(516, 85)
        Me.lblZeiritsuShichosonZei.Name = "lblZeiritsuShichosonZei"
        Me.lblZeiritsuShichosonZei.Size = New System.Drawing.Size(75, 16)
        Me.lblZeiritsuShichosonZei.TabIndex = 998
        Me.lblZeiritsuShichosonZei.Text = "市町村民税"
        '
        'lblZeiritsuDofukenZei
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuDofukenZei.Appearance = Appearance11
        Me.lblZeiritsuDofukenZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuDofukenZei.JustifyFull = True
        Me.lblZeiritsuDofukenZei.Location = New System.Drawing.Point(436, 85)
        Me.lblZeiritsuDofukenZei.Name = "lblZeiritsuDofukenZei"
        Me.lblZeiritsuDofukenZei.Size = New System.Drawing.Size(75, 16)
        Me.lblZeiritsuDofukenZei.TabIndex = 997
        Me.lblZeiritsuDofukenZei.Text = "道府県民税"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(513, 80)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine11.TabIndex = 996
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(705, 80)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine10.TabIndex = 995
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.MenueLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(433, 80)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine9.TabIndex = 994
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine8.Location = New System.Drawing.Point(593, 57)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 73)
        Me.JalnorexLine8.TabIndex = 993
        Me.JalnorexLine8.TabStop = False
        '
        'lblKojoGendogaku
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblKojoGendogaku.Appearance = Appearance12
        Me.lblKojoGendogaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogaku.JustifyFull = True
        Me.lblKojoGendogaku.JustifyPaddingLeft = 30
        Me.lblKojoGendogaku.JustifyPaddingRight = 30
        Me.lblKojoGendogaku.Location = New System.Drawing.Point(596, 60)
        Me.lblKojoGendogaku.Name = "lblKojoGendogaku"
        Me.lblKojoGendogaku.Size = New System.Drawing.Size(218, 16)
        Me.lblKojoGendogaku.TabIndex = 992
        Me.lblKojoGendogaku.Text = "地方税の控除限度額"
        '
        'lblZeiritsu
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblZeiritsu.Appearance = Appearance13
        Me.lblZeiritsu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu.JustifyFull = True
        Me.lblZeiritsu.JustifyPaddingLeft = 10
        Me.lblZeiritsu.JustifyPaddingRight = 10
        Me.lblZeiritsu.Location = New System.Drawing.Point(437, 60)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(154, 16)
        Me.lblZeiritsu.TabIndex = 991
        Me.lblZeiritsu.Text = "法人税割の税率"
        '
        'lblKimatsuJugyoshaSu1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblKimatsuJugyoshaSu1.Appearance = Appearance14
        Me.lblKimatsuJugyoshaSu1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuJugyoshaSu1.JustifyFull = True
        Me.lblKimatsuJugyoshaSu1.Location = New System.Drawing.Point(357, 59)
        Me.lblKimatsuJugyoshaSu1.Name = "lblKimatsuJugyoshaSu1"
        Me.lblKimatsuJugyoshaSu1.Size = New System.Drawing.Size(75, 21)
        Me.lblKimatsuJugyoshaSu1.TabIndex = 990
        Me.lblKimatsuJugyoshaSu1.Text = "期末従業"
        '
        'lblAddress
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblAddress.Appearance = Appearance17
        Me.lblAddress.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress.JustifyFull = True
        Me.lblAddress.JustifyPaddingLeft = 15
        Me.lblAddress.JustifyPaddingRight = 15
        Me.lblAddress.Location = New System.Drawing.Point(170, 86)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(181, 16)
        Me.lblAddress.TabIndex = 989
        Me.lblAddress.Text = "所在地"
        '
        'lbltxtKimatsuJugyoshaSu2
        '
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Top"
        Me.lbltxtKimatsuJugyoshaSu2.Appearance = Appearance18
        Me.lbltxtKimatsuJugyoshaSu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbltxtKimatsuJugyoshaSu2.Location = New System.Drawing.Point(498, 33)
        Me.lbltxtKimatsuJugyoshaSu2.Name = "lbltxtKimatsuJugyoshaSu2"
        Me.lbltxtKimatsuJugyoshaSu2.Size = New System.Drawing.Size(58, 18)
        Me.lbltxtKimatsuJugyoshaSu2.TabIndex = 987
        Me.lbltxtKimatsuJugyoshaSu2.Text = "(28の①)"
        '
        'lbltxtKimatsuJugyoshaSu1
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.lbltxtKimatsuJugyoshaSu1.Appearance = Appearance19
        Me.lbltxtKimatsuJugyoshaSu1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbltxtKimatsuJugyoshaSu1.JustifyFull = True
        Me.lbltxtKimatsuJugyoshaSu1.JustifyPaddingLeft = 1
        Me.lbltxtKimatsuJugyoshaSu1.JustifyPaddingRight = 1
        Me.lbltxtKimatsuJugyoshaSu1.Location = New System.Drawing.Point(437, 7)
        Me.lbltxtKimatsuJugyoshaSu1.Name = "lbltxtKimatsuJugyoshaSu1"
        Me.lbltxtKimatsuJugyoshaSu1.Size = New System.Drawing.Size(175, 23)
        Me.lbltxtKimatsuJugyoshaSu1.TabIndex = 986
        Me.lbltxtKimatsuJugyoshaSu1.Text = "期末従業者数"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine5.Location = New System.Drawing.Point(632, 2)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine5.TabIndex = 983
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine6.Location = New System.Drawing.Point(612, 2)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine6.TabIndex = 982
        Me.JalnorexLine6.TabStop = False
        '
        'lblYen1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance20
        Me.lblYen1.AutoSize = True
        Me.lblYen1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(414, 7)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(17, 14)
        Me.lblYen1.TabIndex = 981
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(239, 1)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine3.TabIndex = 979
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine4.Location = New System.Drawing.Point(219, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine4.TabIndex = 978
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine1.Location = New System.Drawing.Point(433, 2)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 128)
        Me.JalnorexLine1.TabIndex = 977
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine2.Location = New System.Drawing.Point(353, 57)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 73)
        Me.JalnorexLine2.TabIndex = 976
        Me.JalnorexLine2.TabStop = False
        '
        'lblJigyoshoName
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Bottom"
        Me.lblJigyoshoName.Appearance = Appearance21
        Me.lblJigyoshoName.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshoName.JustifyFull = True
        Me.lblJigyoshoName.JustifyPaddingLeft = 1
        Me.lblJigyoshoName.Location = New System.Drawing.Point(5, 86)
        Me.lblJigyoshoName.Name = "lblJigyoshoName"
        Me.lblJigyoshoName.Size = New System.Drawing.Size(160, 16)
        Me.lblJigyoshoName.TabIndex = 955
        Me.lblJigyoshoName.Text = "事務所又は事業所の名称"
        '
        'lblTokiRyuhoZenkiHaito1
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Bottom"
        Me.lblTokiRyuhoZenkiHaito1.Appearance = Appearance22
        Me.lblTokiRyuhoZenkiHaito1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRyuhoZenkiHaito1.JustifyFull = True
        Me.lblTokiRyuhoZenkiHaito1.JustifyPaddingLeft = 1
        Me.lblTokiRyuhoZenkiHaito1.JustifyPaddingRight = 1
        Me.lblTokiRyuhoZenkiHaito1.Location = New System.Drawing.Point(2, 15)
        Me.lblTokiRyuhoZenkiHaito1.Name = "lblTokiRyuhoZenkiHaito1"
        Me.lblTokiRyuhoZenkiHaito1.Size = New System.Drawing.Size(215, 23)
        Me.lblTokiRyuhoZenkiHaito1.TabIndex = 602
        Me.lblTokiRyuhoZenkiHaito1.Text = "法人税の控除限度額"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance43.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance43
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(6, 521)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 112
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
        'pnlKojoGendogakuMeisaisho
        '
        Me.pnlKojoGendogakuMeisaisho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKojoGendogakuMeisaisho.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlKojoGendogakuMeisaisho.Controls.Add(Me.JalnorexLine13)
        Me.pnlKojoGendogakuMeisaisho.Controls.Add(Me.JalnorexLine17)
        Me.pnlKojoGendogakuMeisaisho.Controls.Add(Me.JalnorexLine18)
        Me.pnlKojoGendogakuMeisaisho.Controls.Add(Me.dgdKojoGendogakuMeisaisho)
        Me.pnlKojoGendogakuMeisaisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKojoGendogakuMeisaisho.Location = New System.Drawing.Point(5, 161)
        Me.pnlKojoGendogakuMeisaisho.Name = "pnlKojoGendogakuMeisaisho"
        Me.pnlKojoGendogakuMeisaisho.Size = New System.Drawing.Size(836, 322)
        Me.pnlKojoGendogakuMeisaisho.TabIndex = 2
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.MenueLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(1, 999)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(818, 1)
        Me.JalnorexLine13.TabIndex = 118
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine17.LineWidth = 2
        Me.JalnorexLine17.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(2, 999)
        Me.JalnorexLine17.TabIndex = 1
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(817, 0)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(2, 997)
        Me.JalnorexLine18.TabIndex = 2
        Me.JalnorexLine18.TabStop = False
        '
        'dgdKojoGendogakuMeisaisho
        '
        Me.dgdKojoGendogakuMeisaisho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKojoGendogakuMeisaisho.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKojoGendogakuMeisaisho.Controls.Add(Me.shtKojoGendogakuMeisaisho)
        Me.dgdKojoGendogakuMeisaisho.KeepHighlighted = False
        Me.dgdKojoGendogakuMeisaisho.Location = New System.Drawing.Point(2, 0)
        Me.dgdKojoGendogakuMeisaisho.Name = "dgdKojoGendogakuMeisaisho"
        Me.dgdKojoGendogakuMeisaisho.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKojoGendogakuMeisaisho.ShowTabs = False
        Me.dgdKojoGendogakuMeisaisho.Size = New System.Drawing.Size(833, 320)
        Me.dgdKojoGendogakuMeisaisho.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKojoGendogakuMeisaisho.TabIndex = 0
        '
        'shtKojoGendogakuMeisaisho
        '
        Me.shtKojoGendogakuMeisaisho.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKojoGendogakuMeisaisho.CustomToolTipInfo = JalnorexSheetToolTipDataCollection1
        Me.shtKojoGendogakuMeisaisho.Data = CType(resources.GetObject("shtKojoGendogakuMeisaisho.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKojoGendogakuMeisaisho.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtKojoGendogakuMeisaisho.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKojoGendogakuMeisaisho.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKojoGendogakuMeisaisho.Location = New System.Drawing.Point(0, 0)
        Me.shtKojoGendogakuMeisaisho.Name = "shtKojoGendogakuMeisaisho"
        Me.shtKojoGendogakuMeisaisho.Size = New System.Drawing.Size(816, 320)
        Me.shtKojoGendogakuMeisaisho.TabIndex = 0
        Me.shtKojoGendogakuMeisaisho.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlKojoGendogakuMeisaiHeader
        '
        Me.pnlKojoGendogakuMeisaiHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.txtHojinzeiKojoGendogaku)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblKimatsuJugyoshaSu2)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.txtKimatsuJugyoshaSu)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine56)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine11)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblPercent1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblNin2)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine9)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblNin1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine26)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine10)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine8)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine7)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblNo2)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblNo1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblYen3)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblYen2)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblPercent2)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine58)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblCol5)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblCol4)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine61)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblCol3)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine62)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblCol2)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblTokiRyuhoZenkiHaito1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblCol1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine15)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine3)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine4)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblYen1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine6)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.JalnorexLine5)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblKojoGendogakuShichosonZei)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lbltxtKimatsuJugyoshaSu1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblKojoGendogakuDofukenZei)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lbltxtKimatsuJugyoshaSu2)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblZeiritsuShichosonZei)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblJigyoshoName)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblZeiritsuDofukenZei)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblAddress)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblKimatsuJugyoshaSu1)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblZeiritsu)
        Me.pnlKojoGendogakuMeisaiHeader.Controls.Add(Me.lblKojoGendogaku)
        Me.pnlKojoGendogakuMeisaiHeader.Location = New System.Drawing.Point(5, 34)
        Me.pnlKojoGendogakuMeisaiHeader.Name = "pnlKojoGendogakuMeisaiHeader"
        Me.pnlKojoGendogakuMeisaiHeader.Size = New System.Drawing.Size(819, 128)
        Me.pnlKojoGendogakuMeisaiHeader.TabIndex = 1
        '
        'txtHojinzeiKojoGendogaku
        '
        Me.txtHojinzeiKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHojinzeiKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKojoGendogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinzeiKojoGendogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Recessed
        Me.txtHojinzeiKojoGendogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinzeiKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinzeiKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinzeiKojoGendogaku.Location = New System.Drawing.Point(271, 20)
        Me.txtHojinzeiKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKojoGendogaku.Name = "txtHojinzeiKojoGendogaku"
        Me.txtHojinzeiKojoGendogaku.ReadOnly = True
        Me.txtHojinzeiKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzeiKojoGendogaku.Size = New System.Drawing.Size(124, 21)
        Me.txtHojinzeiKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKojoGendogaku.TabIndex = 0
        Me.txtHojinzeiKojoGendogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinzeiKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinzeiKojoGendogaku.Value = Nothing
        '
        'lblKimatsuJugyoshaSu2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Bottom"
        Me.lblKimatsuJugyoshaSu2.Appearance = Appearance23
        Me.lblKimatsuJugyoshaSu2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuJugyoshaSu2.JustifyFull = True
        Me.lblKimatsuJugyoshaSu2.Location = New System.Drawing.Point(357, 80)
        Me.lblKimatsuJugyoshaSu2.Name = "lblKimatsuJugyoshaSu2"
        Me.lblKimatsuJugyoshaSu2.Size = New System.Drawing.Size(37, 19)
        Me.lblKimatsuJugyoshaSu2.TabIndex = 1027
        Me.lblKimatsuJugyoshaSu2.Text = "者数"
        '
        'txtKimatsuJugyoshaSu
        '
        Me.txtKimatsuJugyoshaSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuJugyoshaSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuJugyoshaSu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKimatsuJugyoshaSu.ControlEffect = GrapeCity.Win.Input.ControlEffect.Recessed
        Me.txtKimatsuJugyoshaSu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKimatsuJugyoshaSu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuJugyoshaSu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKimatsuJugyoshaSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,##0", "", "", "-", "", "0", "")
        Me.txtKimatsuJugyoshaSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuJugyoshaSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuJugyoshaSu.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "0", "")
        Me.txtKimatsuJugyoshaSu.Location = New System.Drawing.Point(685, 20)
        Me.txtKimatsuJugyoshaSu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtKimatsuJugyoshaSu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuJugyoshaSu.Name = "txtKimatsuJugyoshaSu"
        Me.txtKimatsuJugyoshaSu.ReadOnly = True
        Me.txtKimatsuJugyoshaSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuJugyoshaSu.Size = New System.Drawing.Size(74, 21)
        Me.txtKimatsuJugyoshaSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuJugyoshaSu.TabIndex = 1
        Me.txtKimatsuJugyoshaSu.TabStop = False
        Me.txtKimatsuJugyoshaSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKimatsuJugyoshaSu.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(817, 0)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 128)
        Me.JalnorexLine56.TabIndex = 32
        Me.JalnorexLine56.TabStop = False
        '
        'lblPercent1
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblPercent1.Appearance = Appearance24
        Me.lblPercent1.AutoSize = True
        Me.lblPercent1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPercent1.Location = New System.Drawing.Point(496, 109)
        Me.lblPercent1.Name = "lblPercent1"
        Me.lblPercent1.Size = New System.Drawing.Size(17, 14)
        Me.lblPercent1.TabIndex = 1018
        Me.lblPercent1.Text = "％"
        '
        'lblNin2
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblNin2.Appearance = Appearance25
        Me.lblNin2.AutoSize = True
        Me.lblNin2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNin2.Location = New System.Drawing.Point(415, 109)
        Me.lblNin2.Name = "lblNin2"
        Me.lblNin2.Size = New System.Drawing.Size(17, 14)
        Me.lblNin2.TabIndex = 1017
        Me.lblNin2.Text = "人"
        '
        'lblNin1
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblNin1.Appearance = Appearance26
        Me.lblNin1.AutoSize = True
        Me.lblNin1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNin1.Location = New System.Drawing.Point(797, 7)
        Me.lblNin1.Name = "lblNin1"
        Me.lblNin1.Size = New System.Drawing.Size(17, 14)
        Me.lblNin1.TabIndex = 1025
        Me.lblNin1.Text = "人"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.MenueLine
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 127)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine26.TabIndex = 1024
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine7.Location = New System.Drawing.Point(167, 57)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 73)
        Me.JalnorexLine7.TabIndex = 1015
        Me.JalnorexLine7.TabStop = False
        '
        'lblNo2
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = Appearance27
        Me.lblNo2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(614, 3)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(18, 53)
        Me.lblNo2.TabIndex = 1023
        Me.lblNo2.Text = "2"
        '
        'lblNo1
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = Appearance28
        Me.lblNo1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(220, 3)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(18, 53)
        Me.lblNo1.TabIndex = 1022
        Me.lblNo1.Text = "1"
        '
        'lblYen3
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance29
        Me.lblYen3.AutoSize = True
        Me.lblYen3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(798, 109)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(17, 14)
        Me.lblYen3.TabIndex = 1021
        Me.lblYen3.Text = "円"
        '
        'lblYen2
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance30
        Me.lblYen2.AutoSize = True
        Me.lblYen2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(686, 109)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(17, 14)
        Me.lblYen2.TabIndex = 1020
        Me.lblYen2.Text = "円"
        '
        'lblPercent2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblPercent2.Appearance = Appearance31
        Me.lblPercent2.AutoSize = True
        Me.lblPercent2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPercent2.Location = New System.Drawing.Point(576, 109)
        Me.lblPercent2.Name = "lblPercent2"
        Me.lblPercent2.Size = New System.Drawing.Size(17, 14)
        Me.lblPercent2.TabIndex = 1019
        Me.lblPercent2.Text = "％"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.MenueLine
        Me.JalnorexLine58.Location = New System.Drawing.Point(2, 57)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine58.TabIndex = 988
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine61.LineWidth = 2
        Me.JalnorexLine61.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(2, 127)
        Me.JalnorexLine61.TabIndex = 31
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.MenueLine
        Me.JalnorexLine62.LineWidth = 2
        Me.JalnorexLine62.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine62.TabIndex = 30
        Me.JalnorexLine62.TabStop = False
        '
        'txtTotalShichosonZei
        '
        Me.txtTotalShichosonZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTotalShichosonZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Recessed
        Me.txtTotalShichosonZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalShichosonZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalShichosonZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonZei.Location = New System.Drawing.Point(709, 6)
        Me.txtTotalShichosonZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonZei.Name = "txtTotalShichosonZei"
        Me.txtTotalShichosonZei.ReadOnly = True
        Me.txtTotalShichosonZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalShichosonZei.Size = New System.Drawing.Size(106, 21)
        Me.txtTotalShichosonZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonZei.TabIndex = 1
        Me.txtTotalShichosonZei.TabStop = False
        Me.txtTotalShichosonZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTotalShichosonZei.Value = Nothing
        '
        'pnlKojoGendogakuMeisaiHooter
        '
        Me.pnlKojoGendogakuMeisaiHooter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKojoGendogakuMeisaiHooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.txtTotalKimatsuJugyoshaSu)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine21)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine27)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.txtTotalShichosonZei)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine12)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine19)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.lblTotal)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine14)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine24)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.txtTotalDofukenZei)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine23)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine22)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine20)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine25)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine16)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.lblNo28)
        Me.pnlKojoGendogakuMeisaiHooter.Controls.Add(Me.JalnorexLine30)
        Me.pnlKojoGendogakuMeisaiHooter.Location = New System.Drawing.Point(5, 476)
        Me.pnlKojoGendogakuMeisaiHooter.Name = "pnlKojoGendogakuMeisaiHooter"
        Me.pnlKojoGendogakuMeisaiHooter.Size = New System.Drawing.Size(819, 35)
        Me.pnlKojoGendogakuMeisaiHooter.TabIndex = 3
        '
        'txtTotalKimatsuJugyoshaSu
        '
        Me.txtTotalKimatsuJugyoshaSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTotalKimatsuJugyoshaSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKimatsuJugyoshaSu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTotalKimatsuJugyoshaSu.ControlEffect = GrapeCity.Win.Input.ControlEffect.Recessed
        Me.txtTotalKimatsuJugyoshaSu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKimatsuJugyoshaSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtTotalKimatsuJugyoshaSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKimatsuJugyoshaSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKimatsuJugyoshaSu.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtTotalKimatsuJugyoshaSu.Location = New System.Drawing.Point(357, 6)
        Me.txtTotalKimatsuJugyoshaSu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtTotalKimatsuJugyoshaSu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKimatsuJugyoshaSu.Name = "txtTotalKimatsuJugyoshaSu"
        Me.txtTotalKimatsuJugyoshaSu.ReadOnly = True
        Me.txtTotalKimatsuJugyoshaSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalKimatsuJugyoshaSu.Size = New System.Drawing.Size(73, 21)
        Me.txtTotalKimatsuJugyoshaSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKimatsuJugyoshaSu.TabIndex = 116
        Me.txtTotalKimatsuJugyoshaSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTotalKimatsuJugyoshaSu.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine21.Location = New System.Drawing.Point(513, 1)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine21.TabIndex = 993
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.MenueLine
        Me.JalnorexLine27.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(817, 1)
        Me.JalnorexLine27.TabIndex = 990
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(817, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 33)
        Me.JalnorexLine12.TabIndex = 32
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.MenueLine
        Me.JalnorexLine19.LineWidth = 2
        Me.JalnorexLine19.Location = New System.Drawing.Point(1, 31)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine19.TabIndex = 989
        Me.JalnorexLine19.TabStop = False
        '
        'lblTotal
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Bottom"
        Me.lblTotal.Appearance = Appearance32
        Me.lblTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.JustifyFull = True
        Me.lblTotal.JustifyPaddingLeft = 60
        Me.lblTotal.JustifyPaddingRight = 60
        Me.lblTotal.Location = New System.Drawing.Point(5, 6)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(324, 19)
        Me.lblTotal.TabIndex = 602
        Me.lblTotal.Text = "合計"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine14.LineWidth = 2
        Me.JalnorexLine14.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(2, 32)
        Me.JalnorexLine14.TabIndex = 31
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine24.Location = New System.Drawing.Point(705, 1)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine24.TabIndex = 995
        Me.JalnorexLine24.TabStop = False
        '
        'txtTotalDofukenZei
        '
        Me.txtTotalDofukenZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalDofukenZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalDofukenZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTotalDofukenZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Recessed
        Me.txtTotalDofukenZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalDofukenZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalDofukenZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalDofukenZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalDofukenZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenZei.Location = New System.Drawing.Point(597, 6)
        Me.txtTotalDofukenZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalDofukenZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalDofukenZei.Name = "txtTotalDofukenZei"
        Me.txtTotalDofukenZei.ReadOnly = True
        Me.txtTotalDofukenZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalDofukenZei.Size = New System.Drawing.Size(106, 21)
        Me.txtTotalDofukenZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenZei.TabIndex = 1
        Me.txtTotalDofukenZei.TabStop = False
        Me.txtTotalDofukenZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTotalDofukenZei.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine23.Location = New System.Drawing.Point(593, 1)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine23.TabIndex = 994
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine22.Location = New System.Drawing.Point(333, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine22.TabIndex = 978
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(353, 1)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine20.TabIndex = 979
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.DottedMenueLine
        Me.JalnorexLine25.Location = New System.Drawing.Point(512, 1)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(81, 30)
        Me.JalnorexLine25.TabIndex = 997
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.FadeLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(433, 1)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine16.TabIndex = 992
        Me.JalnorexLine16.TabStop = False
        '
        'lblNo28
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblNo28.Appearance = Appearance41
        Me.lblNo28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo28.Location = New System.Drawing.Point(334, 2)
        Me.lblNo28.Name = "lblNo28"
        Me.lblNo28.Size = New System.Drawing.Size(19, 30)
        Me.lblNo28.TabIndex = 1024
        Me.lblNo28.Text = "28"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.DottedMenueLine
        Me.JalnorexLine30.Location = New System.Drawing.Point(431, 1)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(81, 30)
        Me.JalnorexLine30.TabIndex = 996
        Me.JalnorexLine30.TabStop = False
        '
        'frmHtsB06x03fx01
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlKojoGendogakuMeisaiHooter)
        Me.Controls.Add(Me.pnlKojoGendogakuMeisaiHeader)
        Me.Controls.Add(Me.pnlKojoGendogakuMeisaisho)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x03fx01"
        Me.ReportClassName = New String() {"HtsB06x03fx01Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlKojoGendogakuMeisaisho, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlKojoGendogakuMeisaiHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlKojoGendogakuMeisaiHooter, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlKojoGendogakuMeisaisho.ResumeLayout(False)
        Me.dgdKojoGendogakuMeisaisho.ResumeLayout(False)
        CType(Me.shtKojoGendogakuMeisaisho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKojoGendogakuMeisaiHeader.ResumeLayout(False)
        Me.pnlKojoGendogakuMeisaiHeader.PerformLayout()
        CType(Me.txtHojinzeiKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuJugyoshaSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShichosonZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKojoGendogakuMeisaiHooter.ResumeLayout(False)
        CType(Me.txtTotalKimatsuJugyoshaSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDofukenZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
