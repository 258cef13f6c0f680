Option Strict Off
Option Explicit On

Partial Public Class frmHtsB06x12
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtHojinZeiGakuSpecialKojoGaku
        '
        Me.txtHojinZeiGakuSpecialKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiGakuSpecialKojoGaku.Name = "txtHojinZeiGakuSpecialKojoGaku"
        Me.txtHojinZeiGakuSpecialKojoGaku.ReadOnly = True
        Me.txtHojinZeiGakuSpecialKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinZeiGakuSpecialKojoGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtHojinZeiGakuSpecialKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiGakuSpecialKojoGaku.TabIndex = 4
        Me.txtHojinZeiGakuSpecialKojoGaku.TabStop = False
        Me.txtHojinZeiGakuSpecialKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHojinZeiGakuSpecialKojoGaku.Value = Nothing
        '
        'lblTokiHojinzeigaku1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTokiHojinzeigaku1.Appearance = Appearance9
        Me.lblTokiHojinzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigaku1.JustifyFull = True
        Me.lblTokiHojinzeigaku1.Location = New System.Drawing.Point(3, 20)
        Me.lblTokiHojinzeigaku1.Name = "lblTokiHojinzeigaku1"
        Me.lblTokiHojinzeigaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblTokiHojinzeigaku1.TabIndex = 2124
        Me.lblTokiHojinzeigaku1.Text = "調整前法人税額"
        '
        'lblTokiHojinzeigaku2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokiHojinzeigaku2.Appearance = Appearance10
        Me.lblTokiHojinzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigaku2.JustifyFull = True
        Me.lblTokiHojinzeigaku2.Location = New System.Drawing.Point(3, 40)
        Me.lblTokiHojinzeigaku2.Name = "lblTokiHojinzeigaku2"
        Me.lblTokiHojinzeigaku2.Size = New System.Drawing.Size(240, 20)
        Me.lblTokiHojinzeigaku2.TabIndex = 2123
        Me.lblTokiHojinzeigaku2.Text = "(別表一｢2｣又は別表一の二｢2｣若しくは｢13｣)"
        '
        'txtSpecialHojinzeiChokaKoseiGaku
        '
        Me.txtSpecialHojinzeiChokaKoseiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialHojinzeiChokaKoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialHojinzeiChokaKoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtSpecialHojinzeiChokaKoseiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialHojinzeiChokaKoseiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialHojinzeiChokaKoseiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialHojinzeiChokaKoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialHojinzeiChokaKoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialHojinzeiChokaKoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialHojinzeiChokaKoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialHojinzeiChokaKoseiGaku.Location = New System.Drawing.Point(278, 233)
        Me.txtSpecialHojinzeiChokaKoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialHojinzeiChokaKoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialHojinzeiChokaKoseiGaku.Name = "txtSpecialHojinzeiChokaKoseiGaku"
        Me.txtSpecialHojinzeiChokaKoseiGaku.ReadOnly = True
        Me.txtSpecialHojinzeiChokaKoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialHojinzeiChokaKoseiGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialHojinzeiChokaKoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialHojinzeiChokaKoseiGaku.TabIndex = 3
        Me.txtSpecialHojinzeiChokaKoseiGaku.TabStop = False
        Me.txtSpecialHojinzeiChokaKoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialHojinzeiChokaKoseiGaku.Value = Nothing
        '
        'txtSpecialTokiKojoKanoGaku
        '
        Me.txtSpecialTokiKojoKanoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTokiKojoKanoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialTokiKojoKanoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtSpecialTokiKojoKanoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialTokiKojoKanoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTokiKojoKanoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialTokiKojoKanoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialTokiKojoKanoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTokiKojoKanoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialTokiKojoKanoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialTokiKojoKanoGaku.Location = New System.Drawing.Point(278, 163)
        Me.txtSpecialTokiKojoKanoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialTokiKojoKanoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialTokiKojoKanoGaku.Name = "txtSpecialTokiKojoKanoGaku"
        Me.txtSpecialTokiKojoKanoGaku.ReadOnly = True
        Me.txtSpecialTokiKojoKanoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialTokiKojoKanoGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialTokiKojoKanoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTokiKojoKanoGaku.TabIndex = 2
        Me.txtSpecialTokiKojoKanoGaku.TabStop = False
        Me.txtSpecialTokiKojoKanoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialTokiKojoKanoGaku.Value = Nothing
        '
        'lblHojinZeiGakuSpecialKojoGaku1
        '
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblHojinZeiGakuSpecialKojoGaku1.Appearance = Appearance13
        Me.lblHojinZeiGakuSpecialKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiGakuSpecialKojoGaku1.JustifyFull = True
        Me.lblHojinZeiGakuSpecialKojoGaku1.Location = New System.Drawing.Point(3, 290)
        Me.lblHojinZeiGakuSpecialKojoGaku1.Name = "lblHojinZeiGakuSpecialKojoGaku1"
        Me.lblHojinZeiGakuSpecialKojoGaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblHojinZeiGakuSpecialKojoGaku1.TabIndex = 2119
        Me.lblHojinZeiGakuSpecialKojoGaku1.Text = "法人税額の特別控除額"
        '
        'lblHojinZeiGakuSpecialKojoGaku2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHojinZeiGakuSpecialKojoGaku2.Appearance = Appearance1
        Me.lblHojinZeiGakuSpecialKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiGakuSpecialKojoGaku2.Location = New System.Drawing.Point(3, 320)
        Me.lblHojinZeiGakuSpecialKojoGaku2.Name = "lblHojinZeiGakuSpecialKojoGaku2"
        Me.lblHojinZeiGakuSpecialKojoGaku2.Size = New System.Drawing.Size(240, 20)
        Me.lblHojinZeiGakuSpecialKojoGaku2.TabIndex = 2118
        Me.lblHojinZeiGakuSpecialKojoGaku2.Text = "(9) - (10)"
        '
        'lblSpecialHojinzeiChokaKoseiGaku1
        '
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblSpecialHojinzeiChokaKoseiGaku1.Appearance = Appearance2
        Me.lblSpecialHojinzeiChokaKoseiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialHojinzeiChokaKoseiGaku1.JustifyFull = True
        Me.lblSpecialHojinzeiChokaKoseiGaku1.Location = New System.Drawing.Point(3, 220)
        Me.lblSpecialHojinzeiChokaKoseiGaku1.Name = "lblSpecialHojinzeiChokaKoseiGaku1"
        Me.lblSpecialHojinzeiChokaKoseiGaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblSpecialHojinzeiChokaKoseiGaku1.TabIndex = 2117
        Me.lblSpecialHojinzeiChokaKoseiGaku1.Text = "調整前法人税額超過構成額"
        '
        'lblSpecialHojinzeiChokaKoseiGaku2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSpecialHojinzeiChokaKoseiGaku2.Appearance = Appearance3
        Me.lblSpecialHojinzeiChokaKoseiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialHojinzeiChokaKoseiGaku2.Location = New System.Drawing.Point(3, 250)
        Me.lblSpecialHojinzeiChokaKoseiGaku2.Name = "lblSpecialHojinzeiChokaKoseiGaku2"
        Me.lblSpecialHojinzeiChokaKoseiGaku2.Size = New System.Drawing.Size(240, 20)
        Me.lblSpecialHojinzeiChokaKoseiGaku2.TabIndex = 2116
        Me.lblSpecialHojinzeiChokaKoseiGaku2.Text = "(別表六(六)｢8の③｣)"
        '
        'lblpecialTokiKojoKanoGaku1
        '
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblpecialTokiKojoKanoGaku1.Appearance = Appearance4
        Me.lblpecialTokiKojoKanoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblpecialTokiKojoKanoGaku1.JustifyFull = True
        Me.lblpecialTokiKojoKanoGaku1.Location = New System.Drawing.Point(3, 150)
        Me.lblpecialTokiKojoKanoGaku1.Name = "lblpecialTokiKojoKanoGaku1"
        Me.lblpecialTokiKojoKanoGaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblpecialTokiKojoKanoGaku1.TabIndex = 2115
        Me.lblpecialTokiKojoKanoGaku1.Text = "当期税額控除可能額"
        '
        'lblpecialTokiKojoKanoGaku2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblpecialTokiKojoKanoGaku2.Appearance = Appearance5
        Me.lblpecialTokiKojoKanoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblpecialTokiKojoKanoGaku2.Location = New System.Drawing.Point(3, 180)
        Me.lblpecialTokiKojoKanoGaku2.Name = "lblpecialTokiKojoKanoGaku2"
        Me.lblpecialTokiKojoKanoGaku2.Size = New System.Drawing.Size(240, 20)
        Me.lblpecialTokiKojoKanoGaku2.TabIndex = 2114
        Me.lblpecialTokiKojoKanoGaku2.Text = "((6)と(8)のうち少ない金額)"
        '
        'txtSpecialTokiZeigakuKijunGaku
        '
        Me.txtSpecialTokiZeigakuKijunGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTokiZeigakuKijunGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialTokiZeigakuKijunGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtSpecialTokiZeigakuKijunGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialTokiZeigakuKijunGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTokiZeigakuKijunGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialTokiZeigakuKijunGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialTokiZeigakuKijunGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTokiZeigakuKijunGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialTokiZeigakuKijunGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialTokiZeigakuKijunGaku.Location = New System.Drawing.Point(278, 93)
        Me.txtSpecialTokiZeigakuKijunGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialTokiZeigakuKijunGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialTokiZeigakuKijunGaku.Name = "txtSpecialTokiZeigakuKijunGaku"
        Me.txtSpecialTokiZeigakuKijunGaku.ReadOnly = True
        Me.txtSpecialTokiZeigakuKijunGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialTokiZeigakuKijunGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialTokiZeigakuKijunGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTokiZeigakuKijunGaku.TabIndex = 1
        Me.txtSpecialTokiZeigakuKijunGaku.TabStop = False
        Me.txtSpecialTokiZeigakuKijunGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSpecialTokiZeigakuKijunGaku.Value = Nothing
        '
        'lblSpecialTokiZeigakuKijunGaku3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSpecialTokiZeigakuKijunGaku3.Appearance = Appearance6
        Me.lblSpecialTokiZeigakuKijunGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialTokiZeigakuKijunGaku3.Location = New System.Drawing.Point(122, 104)
        Me.lblSpecialTokiZeigakuKijunGaku3.Name = "lblSpecialTokiZeigakuKijunGaku3"
        Me.lblSpecialTokiZeigakuKijunGaku3.Size = New System.Drawing.Size(55, 14)
        Me.lblSpecialTokiZeigakuKijunGaku3.TabIndex = 2108
        Me.lblSpecialTokiZeigakuKijunGaku3.Text = "10"
        '
        'lblSpecialTokiZeigakuKijunGaku1
        '
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblSpecialTokiZeigakuKijunGaku1.Appearance = Appearance7
        Me.lblSpecialTokiZeigakuKijunGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialTokiZeigakuKijunGaku1.JustifyFull = True
        Me.lblSpecialTokiZeigakuKijunGaku1.Location = New System.Drawing.Point(3, 80)
        Me.lblSpecialTokiZeigakuKijunGaku1.Name = "lblSpecialTokiZeigakuKijunGaku1"
        Me.lblSpecialTokiZeigakuKijunGaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblSpecialTokiZeigakuKijunGaku1.TabIndex = 2112
        Me.lblSpecialTokiZeigakuKijunGaku1.Text = "当期税額基準額"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine22.Location = New System.Drawing.Point(122, 119)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(55, 1)
        Me.JalnorexLine22.TabIndex = 2110
        Me.JalnorexLine22.TabStop = False
        '
        'lblSpecialTokiZeigakuKijunGaku4
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSpecialTokiZeigakuKijunGaku4.Appearance = Appearance8
        Me.lblSpecialTokiZeigakuKijunGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialTokiZeigakuKijunGaku4.Location = New System.Drawing.Point(131, 124)
        Me.lblSpecialTokiZeigakuKijunGaku4.Name = "lblSpecialTokiZeigakuKijunGaku4"
        Me.lblSpecialTokiZeigakuKijunGaku4.Size = New System.Drawing.Size(35, 14)
        Me.lblSpecialTokiZeigakuKijunGaku4.TabIndex = 2109
        Me.lblSpecialTokiZeigakuKijunGaku4.Text = "100"
        '
        'lblSpecialTokiZeigakuKijunGaku2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSpecialTokiZeigakuKijunGaku2.Appearance = Appearance14
        Me.lblSpecialTokiZeigakuKijunGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialTokiZeigakuKijunGaku2.Location = New System.Drawing.Point(61, 109)
        Me.lblSpecialTokiZeigakuKijunGaku2.Name = "lblSpecialTokiZeigakuKijunGaku2"
        Me.lblSpecialTokiZeigakuKijunGaku2.Size = New System.Drawing.Size(64, 20)
        Me.lblSpecialTokiZeigakuKijunGaku2.TabIndex = 2111
        Me.lblSpecialTokiZeigakuKijunGaku2.Text = "(7)×"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 469)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine19.TabIndex = 28
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 210)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine17.TabIndex = 26
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 140)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine11.TabIndex = 25
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 70)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine10.TabIndex = 24
        Me.JalnorexLine10.TabStop = False
        '
        'lblYen2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance15
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(394, 4)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(12, 12)
        Me.lblYen2.TabIndex = 0
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine29.LineWidth = 2
        Me.JalnorexLine29.Location = New System.Drawing.Point(408, -1)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(2, 1300)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine26.Location = New System.Drawing.Point(247, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 350)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        Me.JalnorexLine26.Text = "　　　　　"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine27.Location = New System.Drawing.Point(271, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 350)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        Me.JalnorexLine27.Text = "　　　　　"
        '
        'lblHojinZeiGakuSpecialKojoGakuNo
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHojinZeiGakuSpecialKojoGakuNo.Appearance = Appearance16
        Me.lblHojinZeiGakuSpecialKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiGakuSpecialKojoGakuNo.Location = New System.Drawing.Point(248, 283)
        Me.lblHojinZeiGakuSpecialKojoGakuNo.Name = "lblHojinZeiGakuSpecialKojoGakuNo"
        Me.lblHojinZeiGakuSpecialKojoGakuNo.Size = New System.Drawing.Size(21, 65)
        Me.lblHojinZeiGakuSpecialKojoGakuNo.TabIndex = 0
        Me.lblHojinZeiGakuSpecialKojoGakuNo.Text = "11"
        '
        'lblSpecialHojinzeiChokaKoseiGakuNo
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblSpecialHojinzeiChokaKoseiGakuNo.Appearance = Appearance17
        Me.lblSpecialHojinzeiChokaKoseiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialHojinzeiChokaKoseiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialHojinzeiChokaKoseiGakuNo.Location = New System.Drawing.Point(248, 213)
        Me.lblSpecialHojinzeiChokaKoseiGakuNo.Name = "lblSpecialHojinzeiChokaKoseiGakuNo"
        Me.lblSpecialHojinzeiChokaKoseiGakuNo.Size = New System.Drawing.Size(21, 65)
        Me.lblSpecialHojinzeiChokaKoseiGakuNo.TabIndex = 0
        Me.lblSpecialHojinzeiChokaKoseiGakuNo.Text = "10"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 1300)
        Me.JalnorexLine34.TabIndex = 0
        Me.JalnorexLine34.TabStop = False
        '
        'lblSpecialTokiKojoKanoGakuNo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblSpecialTokiKojoKanoGakuNo.Appearance = Appearance18
        Me.lblSpecialTokiKojoKanoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialTokiKojoKanoGakuNo.Location = New System.Drawing.Point(248, 143)
        Me.lblSpecialTokiKojoKanoGakuNo.Name = "lblSpecialTokiKojoKanoGakuNo"
        Me.lblSpecialTokiKojoKanoGakuNo.Size = New System.Drawing.Size(21, 65)
        Me.lblSpecialTokiKojoKanoGakuNo.TabIndex = 0
        Me.lblSpecialTokiKojoKanoGakuNo.Text = "9"
        '
        'lblSpecialTokiZeigakuKijunGakuNo
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblSpecialTokiZeigakuKijunGakuNo.Appearance = Appearance19
        Me.lblSpecialTokiZeigakuKijunGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialTokiZeigakuKijunGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialTokiZeigakuKijunGakuNo.Location = New System.Drawing.Point(248, 73)
        Me.lblSpecialTokiZeigakuKijunGakuNo.Name = "lblSpecialTokiZeigakuKijunGakuNo"
        Me.lblSpecialTokiZeigakuKijunGakuNo.Size = New System.Drawing.Size(21, 65)
        Me.lblSpecialTokiZeigakuKijunGakuNo.TabIndex = 0
        Me.lblSpecialTokiZeigakuKijunGakuNo.Text = "8"
        '
        'lblTokiHojinzeigakuNo
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblTokiHojinzeigakuNo.Appearance = Appearance20
        Me.lblTokiHojinzeigakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiHojinzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigakuNo.Location = New System.Drawing.Point(248, 3)
        Me.lblTokiHojinzeigakuNo.Name = "lblTokiHojinzeigakuNo"
        Me.lblTokiHojinzeigakuNo.Size = New System.Drawing.Size(21, 65)
        Me.lblTokiHojinzeigakuNo.TabIndex = 6
        Me.lblTokiHojinzeigakuNo.Text = "7"
        '
        'pnlTokuteiZeigakuKojoKitei
        '
        Me.pnlTokuteiZeigakuKojoKitei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.lblChuiBun)
        Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.JalnorexLine6)
        Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.JalnorexLine5)
        Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.JalnorexLine4)
        Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.JalnorexLine3)
        Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi)

    End Sub

End Class
