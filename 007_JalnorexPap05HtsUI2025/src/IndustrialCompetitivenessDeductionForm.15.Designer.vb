Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase


    '''<summary>
    '''・アクセサ 給与等の支給額が増加した
    '''</summary>
    Private WithEvents pnlKyuyoUpSpecialKojogakuTitle1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ 別表六(二十四)｢42」
    '''</summary>
    Private WithEvents lblKyuyoKanogakuZenkiKei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ 計
    '''</summary>
    Private WithEvents lblKyuyoKanogakuZenkiKei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ ～
    '''</summary>
    Private WithEvents lblKyuyoUpKojoHakei4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ ～
    '''</summary>
    Private WithEvents lblKyuyoUpKojoHakei3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ ～
    '''</summary>
    Private WithEvents lblKyuyoUpKojoHakei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    '''<summary>
    '''・アクセサ ～
    '''</summary>
    Private WithEvents lblKyuyoUpKojoHakei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine54 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    '''<summary>
    '''・アクセサ 別表六(二十三)｢23」
    '''</summary>
    Private WithEvents lblChushoTokuteiKeieiKojoGokei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents txtChushoKikaiShutokuChokaKoseigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Private WithEvents txtChushoKikaiShutokuTokiKojoKanogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    '''<summary>
    '''・アクセサ 中小企業者等が機械等を取得した
    '''</summary>
    Private WithEvents lblChushoKikaiShutoku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ 取得した場合の法人税額の特別控除
    '''</summary>
    Private WithEvents lblChushoTokuteiKeieiKojo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ 取得した場合の法人税額の特別控除
    '''</summary>
    Private WithEvents lblOkinawaKikaishutoku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ 場合の法人税額の特別控除
    '''</summary>
    Private WithEvents lblChushoKikaiShutoku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    '''<summary>
    '''・アクセサ ⑨
    '''</summary>
    Private WithEvents lblChushoTokuteiKeieiKojoNo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ ⑩
    '''</summary>
    Private WithEvents lblChushoTokuteiKeieiKojoNo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    '''<summary>
    '''・アクセサ ⑪
    '''</summary>
    Private WithEvents lblChushoTokuteiKeieiKojoNo3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents txtChushoTokuteiKeieiKojoTokiKojoKanogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Private WithEvents txtChushoTokuteiKeieiKojoJigyonendoTo2 As Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3
    Private WithEvents txtChushoTokuteiKeieiKojoJigyonendoFrom2 As Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3
    Private WithEvents txtChushoTokuteiKeieiKojoTokiKojoKanogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Private WithEvents txtChushoTokuteiKeieiKojoJigyonendoTo1 As Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3
    Private WithEvents txtChushoTokuteiKeieiKojoJigyonendoFrom1 As Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlKyuyoUpSpecialKojogakuTitle1
        '
        Me.pnlKyuyoUpSpecialKojogakuTitle1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKyuyoUpSpecialKojogakuTitle1.JustifyFull = True
        Me.pnlKyuyoUpSpecialKojogakuTitle1.JustifyPaddingLeft = 5
        Me.pnlKyuyoUpSpecialKojogakuTitle1.JustifyPaddingRight = 5
        Me.pnlKyuyoUpSpecialKojogakuTitle1.Location = New System.Drawing.Point(6, 151)
        Me.pnlKyuyoUpSpecialKojogakuTitle1.Name = "pnlKyuyoUpSpecialKojogakuTitle1"
        Me.pnlKyuyoUpSpecialKojogakuTitle1.Size = New System.Drawing.Size(244, 22)
        Me.pnlKyuyoUpSpecialKojogakuTitle1.TabIndex = 0
        Me.pnlKyuyoUpSpecialKojogakuTitle1.Text = "給与等の支給額が増加した"
        '
        'lblKyuyoKanogakuZenkiKei2
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKyuyoKanogakuZenkiKei2.Appearance = Appearance29
        Me.lblKyuyoKanogakuZenkiKei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKyuyoKanogakuZenkiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoKanogakuZenkiKei2.Location = New System.Drawing.Point(550, 314)
        Me.lblKyuyoKanogakuZenkiKei2.Name = "lblKyuyoKanogakuZenkiKei2"
        Me.lblKyuyoKanogakuZenkiKei2.Size = New System.Drawing.Size(122, 12)
        Me.lblKyuyoKanogakuZenkiKei2.TabIndex = 0
        Me.lblKyuyoKanogakuZenkiKei2.Text = "別表六(二十四)｢42」"
        '
        'lblKyuyoKanogakuZenkiKei1
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKyuyoKanogakuZenkiKei1.Appearance = Appearance30
        Me.lblKyuyoKanogakuZenkiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoKanogakuZenkiKei1.Location = New System.Drawing.Point(257, 313)
        Me.lblKyuyoKanogakuZenkiKei1.Name = "lblKyuyoKanogakuZenkiKei1"
        Me.lblKyuyoKanogakuZenkiKei1.Size = New System.Drawing.Size(265, 41)
        Me.lblKyuyoKanogakuZenkiKei1.TabIndex = 0
        Me.lblKyuyoKanogakuZenkiKei1.Text = "計"
        '
        'lblKyuyoUpKojoHakei4
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKyuyoUpKojoHakei4.Appearance = Appearance31
        Me.lblKyuyoUpKojoHakei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoUpKojoHakei4.Location = New System.Drawing.Point(384, 104)
        Me.lblKyuyoUpKojoHakei4.Name = "lblKyuyoUpKojoHakei4"
        Me.lblKyuyoUpKojoHakei4.Size = New System.Drawing.Size(12, 12)
        Me.lblKyuyoUpKojoHakei4.TabIndex = 0
        Me.lblKyuyoUpKojoHakei4.Text = "～"
        '
        'lblKyuyoUpKojoHakei3
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKyuyoUpKojoHakei3.Appearance = Appearance32
        Me.lblKyuyoUpKojoHakei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoUpKojoHakei3.Location = New System.Drawing.Point(384, 73)
        Me.lblKyuyoUpKojoHakei3.Name = "lblKyuyoUpKojoHakei3"
        Me.lblKyuyoUpKojoHakei3.Size = New System.Drawing.Size(12, 12)
        Me.lblKyuyoUpKojoHakei3.TabIndex = 0
        Me.lblKyuyoUpKojoHakei3.Text = "～"
        '
        'lblKyuyoUpKojoHakei2
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKyuyoUpKojoHakei2.Appearance = Appearance34
        Me.lblKyuyoUpKojoHakei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoUpKojoHakei2.Location = New System.Drawing.Point(384, 42)
        Me.lblKyuyoUpKojoHakei2.Name = "lblKyuyoUpKojoHakei2"
        Me.lblKyuyoUpKojoHakei2.Size = New System.Drawing.Size(12, 12)
        Me.lblKyuyoUpKojoHakei2.TabIndex = 0
        Me.lblKyuyoUpKojoHakei2.Text = "～"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(255, 124)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(255, 93)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine6.TabIndex = 0
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(255, 62)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine7.TabIndex = 0
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(255, 31)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(546, -1)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(523, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        '
        'lblKyuyoUpKojoHakei1
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblKyuyoUpKojoHakei1.Appearance = Appearance59
        Me.lblKyuyoUpKojoHakei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoUpKojoHakei1.Location = New System.Drawing.Point(384, 11)
        Me.lblKyuyoUpKojoHakei1.Name = "lblKyuyoUpKojoHakei1"
        Me.lblKyuyoUpKojoHakei1.Size = New System.Drawing.Size(12, 12)
        Me.lblKyuyoUpKojoHakei1.TabIndex = 0
        Me.lblKyuyoUpKojoHakei1.Text = "～"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(255, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(2, 360)
        Me.JalnorexLine13.TabIndex = 0
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(2, 360)
        Me.JalnorexLine16.TabIndex = 0
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.FullSurround
        Me.JalnorexLine54.Location = New System.Drawing.Point(678, -1)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(150, 33)
        Me.JalnorexLine54.TabIndex = 2114
        Me.JalnorexLine54.TabStop = False
        '
        'lblChushoTokuteiKeieiKojoGokei2
        '
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoGokei2.Appearance = Appearance73
        Me.lblChushoTokuteiKeieiKojoGokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoTokuteiKeieiKojoGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoGokei2.Location = New System.Drawing.Point(550, 366)
        Me.lblChushoTokuteiKeieiKojoGokei2.Name = "lblChushoTokuteiKeieiKojoGokei2"
        Me.lblChushoTokuteiKeieiKojoGokei2.Size = New System.Drawing.Size(130, 12)
        Me.lblChushoTokuteiKeieiKojoGokei2.TabIndex = 0
        Me.lblChushoTokuteiKeieiKojoGokei2.Text = "別表六(二十三)｢23」"
        '
        'txtChushoKikaiShutokuChokaKoseigaku1
        '
        Me.txtChushoKikaiShutokuChokaKoseigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaiShutokuChokaKoseigaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChushoKikaiShutokuChokaKoseigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuChokaKoseigaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuChokaKoseigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuChokaKoseigaku1.Location = New System.Drawing.Point(691, 14)
        Me.txtChushoKikaiShutokuChokaKoseigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaiShutokuChokaKoseigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaiShutokuChokaKoseigaku1.Name = "txtChushoKikaiShutokuChokaKoseigaku1"
        Me.txtChushoKikaiShutokuChokaKoseigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChushoKikaiShutokuChokaKoseigaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaiShutokuChokaKoseigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuChokaKoseigaku1.TabIndex = 9
        Me.txtChushoKikaiShutokuChokaKoseigaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChushoKikaiShutokuChokaKoseigaku1.Value = Nothing
        '
        'txtChushoKikaiShutokuTokiKojoKanogaku1
        '
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Location = New System.Drawing.Point(551, 14)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Name = "txtChushoKikaiShutokuTokiKojoKanogaku1"
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.ReadOnly = True
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.TabIndex = 0
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.TabStop = False
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1.Value = Nothing
        '
        'lblChushoKikaiShutoku1
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutoku1.Appearance = Appearance86
        Me.lblChushoKikaiShutoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutoku1.JustifyFull = True
        Me.lblChushoKikaiShutoku1.JustifyPaddingLeft = 5
        Me.lblChushoKikaiShutoku1.JustifyPaddingRight = 5
        Me.lblChushoKikaiShutoku1.Location = New System.Drawing.Point(6, 39)
        Me.lblChushoKikaiShutoku1.Name = "lblChushoKikaiShutoku1"
        Me.lblChushoKikaiShutoku1.Size = New System.Drawing.Size(244, 22)
        Me.lblChushoKikaiShutoku1.TabIndex = 0
        Me.lblChushoKikaiShutoku1.Text = "中小企業者等が機械等を取得した"
        '
        'lblChushoTokuteiKeieiKojo2
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojo2.Appearance = Appearance87
        Me.lblChushoTokuteiKeieiKojo2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojo2.JustifyFull = True
        Me.lblChushoTokuteiKeieiKojo2.JustifyPaddingLeft = 5
        Me.lblChushoTokuteiKeieiKojo2.JustifyPaddingRight = 5
        Me.lblChushoTokuteiKeieiKojo2.Location = New System.Drawing.Point(6, 352)
        Me.lblChushoTokuteiKeieiKojo2.Name = "lblChushoTokuteiKeieiKojo2"
        Me.lblChushoTokuteiKeieiKojo2.Size = New System.Drawing.Size(244, 22)
        Me.lblChushoTokuteiKeieiKojo2.TabIndex = 125
        Me.lblChushoTokuteiKeieiKojo2.Text = "取得した場合の法人税額の特別控除"
        '
        'lblOkinawaKikaishutoku2
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutoku2.Appearance = Appearance89
        Me.lblOkinawaKikaishutoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutoku2.JustifyFull = True
        Me.lblOkinawaKikaishutoku2.JustifyPaddingLeft = 5
        Me.lblOkinawaKikaishutoku2.JustifyPaddingRight = 5
        Me.lblOkinawaKikaishutoku2.Location = New System.Drawing.Point(6, 204)
        Me.lblOkinawaKikaishutoku2.Name = "lblOkinawaKikaishutoku2"
        Me.lblOkinawaKikaishutoku2.Size = New System.Drawing.Size(244, 22)
        Me.lblOkinawaKikaishutoku2.TabIndex = 123
        Me.lblOkinawaKikaishutoku2.Text = "取得した場合の法人税額の特別控除"
        '
        'lblChushoKikaiShutoku2
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutoku2.Appearance = Appearance91
        Me.lblChushoKikaiShutoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutoku2.JustifyFull = True
        Me.lblChushoKikaiShutoku2.JustifyPaddingLeft = 5
        Me.lblChushoKikaiShutoku2.JustifyPaddingRight = 5
        Me.lblChushoKikaiShutoku2.Location = New System.Drawing.Point(6, 58)
        Me.lblChushoKikaiShutoku2.Name = "lblChushoKikaiShutoku2"
        Me.lblChushoKikaiShutoku2.Size = New System.Drawing.Size(244, 22)
        Me.lblChushoKikaiShutoku2.TabIndex = 122
        Me.lblChushoKikaiShutoku2.Text = "場合の法人税額の特別控除"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(523, -6)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 531)
        Me.JalnorexLine20.TabIndex = 0
        Me.JalnorexLine20.TabStop = False
        '
        'lblChushoTokuteiKeieiKojoNo1
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoNo1.Appearance = Appearance114
        Me.lblChushoTokuteiKeieiKojoNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoNo1.Location = New System.Drawing.Point(525, 303)
        Me.lblChushoTokuteiKeieiKojoNo1.Name = "lblChushoTokuteiKeieiKojoNo1"
        Me.lblChushoTokuteiKeieiKojoNo1.Size = New System.Drawing.Size(20, 28)
        Me.lblChushoTokuteiKeieiKojoNo1.TabIndex = 118
        Me.lblChushoTokuteiKeieiKojoNo1.Text = "⑨"
        '
        'lblChushoTokuteiKeieiKojoNo2
        '
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoNo2.Appearance = Appearance95
        Me.lblChushoTokuteiKeieiKojoNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoNo2.Location = New System.Drawing.Point(525, 334)
        Me.lblChushoTokuteiKeieiKojoNo2.Name = "lblChushoTokuteiKeieiKojoNo2"
        Me.lblChushoTokuteiKeieiKojoNo2.Size = New System.Drawing.Size(20, 28)
        Me.lblChushoTokuteiKeieiKojoNo2.TabIndex = 113
        Me.lblChushoTokuteiKeieiKojoNo2.Text = "⑩"
        '
        'lblChushoTokuteiKeieiKojoNo3
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoNo3.Appearance = Appearance96
        Me.lblChushoTokuteiKeieiKojoNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoNo3.Location = New System.Drawing.Point(525, 371)
        Me.lblChushoTokuteiKeieiKojoNo3.Name = "lblChushoTokuteiKeieiKojoNo3"
        Me.lblChushoTokuteiKeieiKojoNo3.Size = New System.Drawing.Size(20, 34)
        Me.lblChushoTokuteiKeieiKojoNo3.TabIndex = 116
        Me.lblChushoTokuteiKeieiKojoNo3.Text = "⑪"
        '
        'txtChushoTokuteiKeieiKojoTokiKojoKanogaku2
        '
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Location = New System.Drawing.Point(551, 336)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Name = "txtChushoTokuteiKeieiKojoTokiKojoKanogaku2"
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.TabIndex = 33
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Value = Nothing
        '
        'txtChushoTokuteiKeieiKojoJigyonendoTo2
        '
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.BackColorDay = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.BackColorEra = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.BackColorMonth = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.BackColorYear = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.ButtonWidth = 10
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.Day = 0
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.DefaultValue = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.Era = "令和"
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.EraNumber = 5
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.EraRangeDate = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.EraSetting = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.Location = New System.Drawing.Point(404, 335)
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.Month = 0
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.Name = "txtChushoTokuteiKeieiKojoJigyonendoTo2"
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.ReadOnlyDay = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.ReadOnlyEra = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.ReadOnlyMonth = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.ReadOnlyYear = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.Size = New System.Drawing.Size(114, 23)
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.TabIndex = 32
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.Value = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2.Year = 0
        '
        'txtChushoTokuteiKeieiKojoJigyonendoFrom2
        '
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.BackColorDay = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.BackColorEra = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.BackColorMonth = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.BackColorYear = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.ButtonWidth = 10
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.Day = 0
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.DefaultValue = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.Era = "令和"
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.EraNumber = 5
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.EraRangeDate = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.EraSetting = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.Location = New System.Drawing.Point(262, 335)
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.Month = 0
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.Name = "txtChushoTokuteiKeieiKojoJigyonendoFrom2"
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.ReadOnlyDay = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.ReadOnlyEra = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.ReadOnlyMonth = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.ReadOnlyYear = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.Size = New System.Drawing.Size(114, 23)
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.TabIndex = 31
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.Value = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2.Year = 0
        '
        'txtChushoTokuteiKeieiKojoTokiKojoKanogaku1
        '
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Location = New System.Drawing.Point(551, 305)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Name = "txtChushoTokuteiKeieiKojoTokiKojoKanogaku1"
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.TabIndex = 29
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Value = Nothing
        '
        'txtChushoTokuteiKeieiKojoJigyonendoTo1
        '
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.BackColorDay = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.BackColorEra = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.BackColorMonth = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.BackColorYear = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.ButtonWidth = 10
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.Day = 0
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.DefaultValue = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.Era = "令和"
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.EraNumber = 5
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.EraRangeDate = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.EraSetting = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.Location = New System.Drawing.Point(404, 304)
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.Month = 0
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.Name = "txtChushoTokuteiKeieiKojoJigyonendoTo1"
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.ReadOnlyDay = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.ReadOnlyEra = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.ReadOnlyMonth = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.ReadOnlyYear = true
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.Size = New System.Drawing.Size(114, 23)
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.TabIndex = 28
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.Value = New Date(CType(0,Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1.Year = 0
        '
        'txtChushoTokuteiKeieiKojoJigyonendoFrom1
        '
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.BackColorDay = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.BackColorEra = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.BackColorMonth = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.BackColorYear = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.ButtonWidth = 10
    End Sub

End Class
