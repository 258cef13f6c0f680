Imports GrapeCity.Win.Input

Partial Public Class frmHtsB04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim lblPatentJotoSpecialKojoAsterisk_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblPatentJotoSpecialKojo2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblPatentJotoSpecialKojo1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsusanKessonSonkin2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblToshoKessonKojoEkikinNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsusanKessonSonkinNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsusanKasanGakuAsterisk_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsusanKasanGakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsusanKasanGaku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKessonKinSonkinSannyugaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsusanGensanGakuAsterisk_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsusanGensanGakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsusanGensanGaku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKessonKinSashihikiTotalSogakuAstarisk_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKessonKinSashihikiTotalSogakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtPatentJotoSpecialKojoSogaku
        '
        Me.txtPatentJotoSpecialKojoSogaku.TabStop = False
        Me.txtPatentJotoSpecialKojoSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtPatentJotoSpecialKojoSogaku.Value = Nothing
        '
        'txtPatentJotoSpecialKojoShagaiKingaku
        '
        Me.txtPatentJotoSpecialKojoShagaiKingaku.BackColor = System.Drawing.Color.White
        Me.txtPatentJotoSpecialKojoShagaiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPatentJotoSpecialKojoShagaiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPatentJotoSpecialKojoShagaiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtPatentJotoSpecialKojoShagaiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtPatentJotoSpecialKojoShagaiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Location = New System.Drawing.Point(711, 2192)
        Me.txtPatentJotoSpecialKojoShagaiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtPatentJotoSpecialKojoShagaiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Name = "txtPatentJotoSpecialKojoShagaiKingaku"
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DownCell, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpCell, GrapeCity.Win.Input.KeyActions)})
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Size = New System.Drawing.Size(102, 20)
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinWrap.Item, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtPatentJotoSpecialKojoShagaiKingaku.TabIndex = 33
        Me.txtPatentJotoSpecialKojoShagaiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtPatentJotoSpecialKojoShagaiKingaku.Value = Nothing
        '
        'lblPatentJotoSpecialKojoAsterisk
        '
        lblPatentJotoSpecialKojoAsterisk_Appearance.TextHAlignAsString = "Center"
        lblPatentJotoSpecialKojoAsterisk_Appearance.TextVAlignAsString = "Middle"
        Me.lblPatentJotoSpecialKojoAsterisk.Appearance = lblPatentJotoSpecialKojoAsterisk_Appearance
        Me.lblPatentJotoSpecialKojoAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPatentJotoSpecialKojoAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPatentJotoSpecialKojoAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPatentJotoSpecialKojoAsterisk.Location = New System.Drawing.Point(627, 2194)
        Me.lblPatentJotoSpecialKojoAsterisk.Name = "lblPatentJotoSpecialKojoAsterisk"
        Me.lblPatentJotoSpecialKojoAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblPatentJotoSpecialKojoAsterisk.TabIndex = 1729
        Me.lblPatentJotoSpecialKojoAsterisk.Text = "※"
        '
        'lblPatentJotoSpecialKojo2
        '
        lblPatentJotoSpecialKojo2_Appearance.TextHAlignAsString = "Center"
        lblPatentJotoSpecialKojo2_Appearance.TextVAlignAsString = "Middle"
        Me.lblPatentJotoSpecialKojo2.Appearance = lblPatentJotoSpecialKojo2_Appearance
        Me.lblPatentJotoSpecialKojo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPatentJotoSpecialKojo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPatentJotoSpecialKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPatentJotoSpecialKojo2.Location = New System.Drawing.Point(328, 2192)
        Me.lblPatentJotoSpecialKojo2.Name = "lblPatentJotoSpecialKojo2"
        Me.lblPatentJotoSpecialKojo2.Size = New System.Drawing.Size(21, 22)
        Me.lblPatentJotoSpecialKojo2.TabIndex = 1727
        Me.lblPatentJotoSpecialKojo2.Text = "50"
        '
        'lblPatentJotoSpecialKojo1
        '
        lblPatentJotoSpecialKojo1_Appearance.TextVAlignAsString = "Middle"
        Me.lblPatentJotoSpecialKojo1.Appearance = lblPatentJotoSpecialKojo1_Appearance
        Me.lblPatentJotoSpecialKojo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPatentJotoSpecialKojo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPatentJotoSpecialKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPatentJotoSpecialKojo1.JustifyFull = True
        Me.lblPatentJotoSpecialKojo1.Location = New System.Drawing.Point(8, 2196)
        Me.lblPatentJotoSpecialKojo1.Name = "lblPatentJotoSpecialKojo1"
        Me.lblPatentJotoSpecialKojo1.Size = New System.Drawing.Size(316, 14)
        Me.lblPatentJotoSpecialKojo1.TabIndex = 1726
        Me.lblPatentJotoSpecialKojo1.Text = "特許権等の譲渡等による所得の特別控除額"
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ThinLine
        Me.JalnorexLine111.Location = New System.Drawing.Point(1, 2188)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine111.TabIndex = 1723
        Me.JalnorexLine111.TabStop = False
        '
        'txtSpecialKanjokuriireSonkinSannyugakuRyuho
        '
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.BackColor = System.Drawing.Color.White
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Location = New System.Drawing.Point(490, 2149)
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Name = "txtSpecialKanjokuriireSonkinSannyugakuRyuho"
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DownCell, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpCell, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Size = New System.Drawing.Size(128, 20)
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinWrap.Item, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.TabIndex = 31
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho.Value = Nothing
        '
        'txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku
        '
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.BackColor = System.Drawing.Color.White
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Location = New System.Drawing.Point(697, 1357)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Name = "txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku"
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DownCell, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpCell, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Size = New System.Drawing.Size(116, 20)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinWrap.Item, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.TabIndex = 16
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Value = Nothing
        '
        'lblTsusanKessonSonkin2
        '
        lblTsusanKessonSonkin2_Appearance.TextHAlignAsString = "Center"
        lblTsusanKessonSonkin2_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsusanKessonSonkin2.Appearance = lblTsusanKessonSonkin2_Appearance
        Me.lblTsusanKessonSonkin2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanKessonSonkin2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanKessonSonkin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanKessonSonkin2.JustifyFull = True
        Me.lblTsusanKessonSonkin2.Location = New System.Drawing.Point(6, 1826)
        Me.lblTsusanKessonSonkin2.Name = "lblTsusanKessonSonkin2"
        Me.lblTsusanKessonSonkin2.Size = New System.Drawing.Size(315, 15)
        Me.lblTsusanKessonSonkin2.TabIndex = 1722
        Me.lblTsusanKessonSonkin2.Text = "通算対象所得金額の益金算入額"
        '
        'lblToshoKessonKojoEkikinNo
        '
        lblToshoKessonKojoEkikinNo_Appearance.TextHAlignAsString = "Center"
        lblToshoKessonKojoEkikinNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblToshoKessonKojoEkikinNo.Appearance = lblToshoKessonKojoEkikinNo_Appearance
        Me.lblToshoKessonKojoEkikinNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToshoKessonKojoEkikinNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToshoKessonKojoEkikinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToshoKessonKojoEkikinNo.Location = New System.Drawing.Point(328, 1847)
        Me.lblToshoKessonKojoEkikinNo.Name = "lblToshoKessonKojoEkikinNo"
        Me.lblToshoKessonKojoEkikinNo.Size = New System.Drawing.Size(21, 22)
        Me.lblToshoKessonKojoEkikinNo.TabIndex = 1721
        Me.lblToshoKessonKojoEkikinNo.Text = "42"
        '
        'lblTsusanKessonSonkinNo
        '
        lblTsusanKessonSonkinNo_Appearance.TextHAlignAsString = "Center"
        lblTsusanKessonSonkinNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsusanKessonSonkinNo.Appearance = lblTsusanKessonSonkinNo_Appearance
        Me.lblTsusanKessonSonkinNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanKessonSonkinNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanKessonSonkinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanKessonSonkinNo.Location = New System.Drawing.Point(328, 1814)
        Me.lblTsusanKessonSonkinNo.Name = "lblTsusanKessonSonkinNo"
        Me.lblTsusanKessonSonkinNo.Size = New System.Drawing.Size(21, 22)
        Me.lblTsusanKessonSonkinNo.TabIndex = 1720
        Me.lblTsusanKessonSonkinNo.Text = "41"
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ThinLine
        Me.JalnorexLine123.Location = New System.Drawing.Point(33, 309)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine123.TabIndex = 1719
        Me.JalnorexLine123.TabStop = False
        '
        'lblTsusanKasanGakuAsterisk
        '
        lblTsusanKasanGakuAsterisk_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsusanKasanGakuAsterisk.Appearance = lblTsusanKasanGakuAsterisk_Appearance
        Me.lblTsusanKasanGakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanKasanGakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanKasanGakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanKasanGakuAsterisk.Location = New System.Drawing.Point(627, 286)
        Me.lblTsusanKasanGakuAsterisk.Name = "lblTsusanKasanGakuAsterisk"
        Me.lblTsusanKasanGakuAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblTsusanKasanGakuAsterisk.TabIndex = 1718
        Me.lblTsusanKasanGakuAsterisk.Text = "外 ※"
        '
        'lblTsusanKasanGakuNo
        '
        lblTsusanKasanGakuNo_Appearance.TextHAlignAsString = "Center"
        lblTsusanKasanGakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsusanKasanGakuNo.Appearance = lblTsusanKasanGakuNo_Appearance
        Me.lblTsusanKasanGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanKasanGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanKasanGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanKasanGakuNo.Location = New System.Drawing.Point(329, 283)
        Me.lblTsusanKasanGakuNo.Name = "lblTsusanKasanGakuNo"
        Me.lblTsusanKasanGakuNo.Size = New System.Drawing.Size(20, 24)
        Me.lblTsusanKasanGakuNo.TabIndex = 1717
        Me.lblTsusanKasanGakuNo.Text = "9"
        '
        'lblTsusanKasanGaku
        '
        lblTsusanKasanGaku_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsusanKasanGaku.Appearance = lblTsusanKasanGaku_Appearance
        Me.lblTsusanKasanGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanKasanGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanKasanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanKasanGaku.JustifyFull = True
        Me.lblTsusanKasanGaku.Location = New System.Drawing.Point(36, 283)
        Me.lblTsusanKasanGaku.Name = "lblTsusanKasanGaku"
        Me.lblTsusanKasanGaku.Size = New System.Drawing.Size(288, 25)
        Me.lblTsusanKasanGaku.TabIndex = 1716
        Me.lblTsusanKasanGaku.Text = "通算法人に係る加算額"
        '
        'lblKessonKinSonkinSannyugaku2
        '
        lblKessonKinSonkinSannyugaku2_Appearance.TextHAlignAsString = "Left"
        lblKessonKinSonkinSannyugaku2_Appearance.TextVAlignAsString = "Middle"
        Me.lblKessonKinSonkinSannyugaku2.Appearance = lblKessonKinSonkinSannyugaku2_Appearance
        Me.lblKessonKinSonkinSannyugaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSonkinSannyugaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSonkinSannyugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSonkinSannyugaku2.JustifyFull = True
        Me.lblKessonKinSonkinSannyugaku2.Location = New System.Drawing.Point(6, 1783)
        Me.lblKessonKinSonkinSannyugaku2.Name = "lblKessonKinSonkinSannyugaku2"
        Me.lblKessonKinSonkinSannyugaku2.Size = New System.Drawing.Size(315, 20)
        Me.lblKessonKinSonkinSannyugaku2.TabIndex = 1715
        Me.lblKessonKinSonkinSannyugaku2.Text = "場合の再生等欠損金の損金算入額"
        '
        'lblTsusanGensanGakuAsterisk
        '
        lblTsusanGensanGakuAsterisk_Appearance.TextHAlignAsString = "Center"
        lblTsusanGensanGakuAsterisk_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsusanGensanGakuAsterisk.Appearance = lblTsusanGensanGakuAsterisk_Appearance
        Me.lblTsusanGensanGakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanGensanGakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanGensanGakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanGensanGakuAsterisk.Location = New System.Drawing.Point(628, 843)
        Me.lblTsusanGensanGakuAsterisk.Name = "lblTsusanGensanGakuAsterisk"
        Me.lblTsusanGensanGakuAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblTsusanGensanGakuAsterisk.TabIndex = 1714
        Me.lblTsusanGensanGakuAsterisk.Text = "※"
        '
        'lblTsusanGensanGakuNo
        '
        lblTsusanGensanGakuNo_Appearance.TextHAlignAsString = "Center"
        lblTsusanGensanGakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsusanGensanGakuNo.Appearance = lblTsusanGensanGakuNo_Appearance
        Me.lblTsusanGensanGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanGensanGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanGensanGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanGensanGakuNo.Location = New System.Drawing.Point(329, 841)
        Me.lblTsusanGensanGakuNo.Name = "lblTsusanGensanGakuNo"
        Me.lblTsusanGensanGakuNo.Size = New System.Drawing.Size(20, 22)
        Me.lblTsusanGensanGakuNo.TabIndex = 1713
        Me.lblTsusanGensanGakuNo.Text = "20"
        '
        'lblTsusanGensanGaku
        '
        lblTsusanGensanGaku_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsusanGensanGaku.Appearance = lblTsusanGensanGaku_Appearance
        Me.lblTsusanGensanGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsusanGensanGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusanGensanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanGensanGaku.JustifyFull = True
        Me.lblTsusanGensanGaku.Location = New System.Drawing.Point(36, 840)
        Me.lblTsusanGensanGaku.Name = "lblTsusanGensanGaku"
        Me.lblTsusanGensanGaku.Size = New System.Drawing.Size(288, 25)
        Me.lblTsusanGensanGaku.TabIndex = 1712
        Me.lblTsusanGensanGaku.Text = "通算法人に係る減算額"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ThinLine
        Me.JalnorexLine68.Location = New System.Drawing.Point(33, 865)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine68.TabIndex = 1711
        Me.JalnorexLine68.TabStop = False
        '
        'lblKessonKinSashihikiTotalSogakuAstarisk
        '
        lblKessonKinSashihikiTotalSogakuAstarisk_Appearance.TextVAlignAsString = "Middle"
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.Appearance = lblKessonKinSashihikiTotalSogakuAstarisk_Appearance
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.Location = New System.Drawing.Point(626, 1876)
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.Name = "lblKessonKinSashihikiTotalSogakuAstarisk"
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.Size = New System.Drawing.Size(68, 18)
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.TabIndex = 1708
        Me.lblKessonKinSashihikiTotalSogakuAstarisk.Text = "外 ※"
        '
        'txtKessonKinSashihikiTotalShagaiKingaku
        '
        Me.txtKessonKinSashihikiTotalShagaiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalShagaiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSashihikiTotalShagaiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSashihikiTotalShagaiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalShagaiKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSashihikiTotalShagaiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalShagaiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Location = New System.Drawing.Point(697, 1897)
        Me.txtKessonKinSashihikiTotalShagaiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSashihikiTotalShagaiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Name = "txtKessonKinSashihikiTotalShagaiKingaku"
        Me.txtKessonKinSashihikiTotalShagaiKingaku.ReadOnly = True
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DownCell, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpCell, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Size = New System.Drawing.Size(116, 20)
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinWrap.Item, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalShagaiKingaku.TabIndex = 1703
        Me.txtKessonKinSashihikiTotalShagaiKingaku.TabStop = False
        Me.txtKessonKinSashihikiTotalShagaiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Value = Nothing
        '
        'txtKessonKinSashihikiTotalShagaiKingakuSotogaki
        '
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Location = New System.Drawing.Point(697, 1875)
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Name = "txtKessonKinSashihikiTotalShagaiKingakuSotogaki"
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.ReadOnly = True
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DownCell, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpCell, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Size = New System.Drawing.Size(116, 20)
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinWrap.Item, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.TabIndex = 1704
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.TabStop = False
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Value = Nothing
        '
        'txtKessonKinSashihikiTotalRyuho
        '
        Me.txtKessonKinSashihikiTotalRyuho.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalRyuho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSashihikiTotalRyuho.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSashihikiTotalRyuho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSashihikiTotalRyuho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalRyuho.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSashihikiTotalRyuho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalRyuho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalRyuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSashihikiTotalRyuho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalRyuho.Location = New System.Drawing.Point(490, 1886)
        Me.txtKessonKinSashihikiTotalRyuho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSashihikiTotalRyuho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSashihikiTotalRyuho.Name = "txtKessonKinSashihikiTotalRyuho"
        Me.txtKessonKinSashihikiTotalRyuho.ReadOnly = True
        Me.txtKessonKinSashihikiTotalRyuho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DownCell, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpCell, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSashihikiTotalRyuho.Size = New System.Drawing.Size(128, 20)
        Me.txtKessonKinSashihikiTotalRyuho.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinWrap.Item, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalRyuho.TabIndex = 1705
        Me.txtKessonKinSashihikiTotalRyuho.TabStop = False
        Me.txtKessonKinSashihikiTotalRyuho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSashihikiTotalRyuho.Value = Nothing
        '
        'txtKessonKinSashihikiTotalSogaku
        '
        Me.txtKessonKinSashihikiTotalSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSashihikiTotalSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSashihikiTotalSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSashihikiTotalSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSashihikiTotalSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSashihikiTotalSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalSogaku.Location = New System.Drawing.Point(354, 1886)
        Me.txtKessonKinSashihikiTotalSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSashihikiTotalSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSashihikiTotalSogaku.Name = "txtKessonKinSashihikiTotalSogaku"
        Me.txtKessonKinSashihikiTotalSogaku.ReadOnly = True
        Me.txtKessonKinSashihikiTotalSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DownCell, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpCell, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSashihikiTotalSogaku.Size = New System.Drawing.Size(128, 20)
        Me.txtKessonKinSashihikiTotalSogaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinWrap.Item, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalSogaku.TabIndex = 1706
        Me.txtKessonKinSashihikiTotalSogaku.TabStop = False
        Me.txtKessonKinSashihikiTotalSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSashihikiTotalSogaku.Value = Nothing
        '
        'lblKessonKinSashihikiTotalSogakuNo
        '
        lblKessonKinSashihikiTotalSogakuNo_Appearance.TextHAlignAsString = "Center"
        lblKessonKinSashihikiTotalSogakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblKessonKinSashihikiTotalSogakuNo.Appearance = lblKessonKinSashihikiTotalSogakuNo_Appearance
        Me.lblKessonKinSashihikiTotalSogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSashihikiTotalSogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    End Sub

End Class
