Partial Public Class frmHtsB06x23
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtYokuki2TokiKojoKanogaku
        '
        Me.txtYokuki2TokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki2TokiKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki2TokiKojoKanogaku.Location = New System.Drawing.Point(460, 1072)
        Me.txtYokuki2TokiKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuki2TokiKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuki2TokiKojoKanogaku.Name = "txtYokuki2TokiKojoKanogaku"
        Me.txtYokuki2TokiKojoKanogaku.ReadOnly = True
        Me.txtYokuki2TokiKojoKanogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokuki2TokiKojoKanogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokuki2TokiKojoKanogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki2TokiKojoKanogaku.TabIndex = 25
        Me.txtYokuki2TokiKojoKanogaku.TabStop = False
        Me.txtYokuki2TokiKojoKanogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtYokuki2TokiKojoKanogaku.Value = Nothing
        '
        'txtYokuki1TokiKojoKanogaku
        '
        Me.txtYokuki1TokiKojoKanogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuki1TokiKojoKanogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuki1TokiKojoKanogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtYokuki1TokiKojoKanogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokuki1TokiKojoKanogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuki1TokiKojoKanogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokuki1TokiKojoKanogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki1TokiKojoKanogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki1TokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki1TokiKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki1TokiKojoKanogaku.Location = New System.Drawing.Point(460, 1012)
        Me.txtYokuki1TokiKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuki1TokiKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuki1TokiKojoKanogaku.Name = "txtYokuki1TokiKojoKanogaku"
        Me.txtYokuki1TokiKojoKanogaku.ReadOnly = True
        Me.txtYokuki1TokiKojoKanogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokuki1TokiKojoKanogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokuki1TokiKojoKanogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki1TokiKojoKanogaku.TabIndex = 21
        Me.txtYokuki1TokiKojoKanogaku.TabStop = False
        Me.txtYokuki1TokiKojoKanogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtYokuki1TokiKojoKanogaku.Value = Nothing
        '
        'txtYokuki2ZenkiKurikoshigaku
        '
        Me.txtYokuki2ZenkiKurikoshigaku.BackColor = System.Drawing.Color.White
        Me.txtYokuki2ZenkiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuki2ZenkiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtYokuki2ZenkiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokuki2ZenkiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtYokuki2ZenkiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuki2ZenkiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki2ZenkiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki2ZenkiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuki2ZenkiKurikoshigaku.Location = New System.Drawing.Point(244, 1072)
        Me.txtYokuki2ZenkiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuki2ZenkiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuki2ZenkiKurikoshigaku.Name = "txtYokuki2ZenkiKurikoshigaku"
        Me.txtYokuki2ZenkiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokuki2ZenkiKurikoshigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokuki2ZenkiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki2ZenkiKurikoshigaku.TabIndex = 24
        Me.txtYokuki2ZenkiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtYokuki2ZenkiKurikoshigaku.Value = Nothing
        '
        'txtYokuki1ZenkiKurikoshigaku
        '
        Me.txtYokuki1ZenkiKurikoshigaku.BackColor = System.Drawing.Color.White
        Me.txtYokuki1ZenkiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuki1ZenkiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtYokuki1ZenkiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokuki1ZenkiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtYokuki1ZenkiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuki1ZenkiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki1ZenkiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki1ZenkiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuki1ZenkiKurikoshigaku.Location = New System.Drawing.Point(244, 1012)
        Me.txtYokuki1ZenkiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuki1ZenkiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuki1ZenkiKurikoshigaku.Name = "txtYokuki1ZenkiKurikoshigaku"
        Me.txtYokuki1ZenkiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokuki1ZenkiKurikoshigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokuki1ZenkiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki1ZenkiKurikoshigaku.TabIndex = 20
        Me.txtYokuki1ZenkiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtYokuki1ZenkiKurikoshigaku.Value = Nothing
        '
        'lblYokukiYokukiKurikoshigakuNo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblYokukiYokukiKurikoshigakuNo.Appearance = Appearance1
        Me.lblYokukiYokukiKurikoshigakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiYokukiKurikoshigakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiYokukiKurikoshigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiYokukiKurikoshigakuNo.Location = New System.Drawing.Point(708, 960)
        Me.lblYokukiYokukiKurikoshigakuNo.Name = "lblYokukiYokukiKurikoshigakuNo"
        Me.lblYokukiYokukiKurikoshigakuNo.Size = New System.Drawing.Size(25, 20)
        Me.lblYokukiYokukiKurikoshigakuNo.TabIndex = 172
        Me.lblYokukiYokukiKurikoshigakuNo.Text = "29"
        '
        'lblYokukiTokiKojoKanogakuNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblYokukiTokiKojoKanogakuNo.Appearance = Appearance2
        Me.lblYokukiTokiKojoKanogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiTokiKojoKanogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiTokiKojoKanogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiTokiKojoKanogakuNo.Location = New System.Drawing.Point(504, 960)
        Me.lblYokukiTokiKojoKanogakuNo.Name = "lblYokukiTokiKojoKanogakuNo"
        Me.lblYokukiTokiKojoKanogakuNo.Size = New System.Drawing.Size(25, 20)
        Me.lblYokukiTokiKojoKanogakuNo.TabIndex = 171
        Me.lblYokukiTokiKojoKanogakuNo.Text = "28"
        '
        'lblYokukiYokukiKurikoshigaku2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblYokukiYokukiKurikoshigaku2.Appearance = Appearance3
        Me.lblYokukiYokukiKurikoshigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiYokukiKurikoshigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiYokukiKurikoshigaku2.Location = New System.Drawing.Point(660, 940)
        Me.lblYokukiYokukiKurikoshigaku2.Name = "lblYokukiYokukiKurikoshigaku2"
        Me.lblYokukiYokukiKurikoshigaku2.Size = New System.Drawing.Size(120, 16)
        Me.lblYokukiYokukiKurikoshigaku2.TabIndex = 168
        Me.lblYokukiYokukiKurikoshigaku2.Text = "(27)－(28)"
        '
        'lblYokukiYokukiKurikoshigaku1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblYokukiYokukiKurikoshigaku1.Appearance = Appearance4
        Me.lblYokukiYokukiKurikoshigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiYokukiKurikoshigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiYokukiKurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiYokukiKurikoshigaku1.JustifyFull = True
        Me.lblYokukiYokukiKurikoshigaku1.Location = New System.Drawing.Point(624, 924)
        Me.lblYokukiYokukiKurikoshigaku1.Name = "lblYokukiYokukiKurikoshigaku1"
        Me.lblYokukiYokukiKurikoshigaku1.Size = New System.Drawing.Size(192, 16)
        Me.lblYokukiYokukiKurikoshigaku1.TabIndex = 167
        Me.lblYokukiYokukiKurikoshigaku1.Text = "翌期繰越額"
        '
        'lblYokuki1TokiKojoKanogaku
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblYokuki1TokiKojoKanogaku.Appearance = Appearance5
        Me.lblYokuki1TokiKojoKanogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuki1TokiKojoKanogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuki1TokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuki1TokiKojoKanogaku.JustifyFull = True
        Me.lblYokuki1TokiKojoKanogaku.Location = New System.Drawing.Point(420, 928)
        Me.lblYokuki1TokiKojoKanogaku.Name = "lblYokuki1TokiKojoKanogaku"
        Me.lblYokuki1TokiKojoKanogaku.Size = New System.Drawing.Size(192, 24)
        Me.lblYokuki1TokiKojoKanogaku.TabIndex = 165
        Me.lblYokuki1TokiKojoKanogaku.Text = "当期控除可能額"
        '
        'lblYokuki1JigyoNendo1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblYokuki1JigyoNendo1.Appearance = Appearance6
        Me.lblYokuki1JigyoNendo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuki1JigyoNendo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuki1JigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuki1JigyoNendo1.JustifyFull = True
        Me.lblYokuki1JigyoNendo1.Location = New System.Drawing.Point(36, 944)
        Me.lblYokuki1JigyoNendo1.Name = "lblYokuki1JigyoNendo1"
        Me.lblYokuki1JigyoNendo1.Size = New System.Drawing.Size(120, 16)
        Me.lblYokuki1JigyoNendo1.TabIndex = 158
        Me.lblYokuki1JigyoNendo1.Text = "事業年度"
        '
        'lblYokukiZenkiKurikoshigakuNo
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblYokukiZenkiKurikoshigakuNo.Appearance = Appearance7
        Me.lblYokukiZenkiKurikoshigakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiZenkiKurikoshigakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiZenkiKurikoshigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiZenkiKurikoshigakuNo.Location = New System.Drawing.Point(288, 960)
        Me.lblYokukiZenkiKurikoshigakuNo.Name = "lblYokukiZenkiKurikoshigakuNo"
        Me.lblYokukiZenkiKurikoshigakuNo.Size = New System.Drawing.Size(25, 20)
        Me.lblYokukiZenkiKurikoshigakuNo.TabIndex = 170
        Me.lblYokukiZenkiKurikoshigakuNo.Text = "27"
        '
        'lblYokuki1ZenkiKurikoshigaku1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblYokuki1ZenkiKurikoshigaku1.Appearance = Appearance8
        Me.lblYokuki1ZenkiKurikoshigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuki1ZenkiKurikoshigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuki1ZenkiKurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuki1ZenkiKurikoshigaku1.JustifyFull = True
        Me.lblYokuki1ZenkiKurikoshigaku1.Location = New System.Drawing.Point(196, 928)
        Me.lblYokuki1ZenkiKurikoshigaku1.Name = "lblYokuki1ZenkiKurikoshigaku1"
        Me.lblYokuki1ZenkiKurikoshigaku1.Size = New System.Drawing.Size(216, 24)
        Me.lblYokuki1ZenkiKurikoshigaku1.TabIndex = 161
        Me.lblYokuki1ZenkiKurikoshigaku1.Text = "前期繰越額又は当期税額控除限度額"
        '
        'txtHojinSpecialKojogaku
        '
        Me.txtHojinSpecialKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinSpecialKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinSpecialKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinSpecialKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinSpecialKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinSpecialKojogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinSpecialKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinSpecialKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinSpecialKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinSpecialKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinSpecialKojogaku.Location = New System.Drawing.Point(702, 829)
        Me.txtHojinSpecialKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinSpecialKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinSpecialKojogaku.Name = "txtHojinSpecialKojogaku"
        Me.txtHojinSpecialKojogaku.ReadOnly = True
        Me.txtHojinSpecialKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinSpecialKojogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinSpecialKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinSpecialKojogaku.TabIndex = 17
        Me.txtHojinSpecialKojogaku.TabStop = False
        Me.txtHojinSpecialKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinSpecialKojogaku.Value = Nothing
        '
        'lblHojinSpecialKojogakuNo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHojinSpecialKojogakuNo.Appearance = Appearance9
        Me.lblHojinSpecialKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinSpecialKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinSpecialKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinSpecialKojogakuNo.Location = New System.Drawing.Point(670, 788)
        Me.lblHojinSpecialKojogakuNo.Name = "lblHojinSpecialKojogakuNo"
        Me.lblHojinSpecialKojogakuNo.Size = New System.Drawing.Size(20, 103)
        Me.lblHojinSpecialKojogakuNo.TabIndex = 150
        Me.lblHojinSpecialKojogakuNo.Text = "26"
        '
        'lblHojinZenkiTokikurikoshiKojoKanogakuNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.Appearance = Appearance10
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.Location = New System.Drawing.Point(670, 527)
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.Name = "lblHojinZenkiTokikurikoshiKojoKanogakuNo"
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.Size = New System.Drawing.Size(20, 84)
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.TabIndex = 146
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo.Text = "23"
        '
        'lblHojinZenkiKurikoshiKojoLimitgakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.Appearance = Appearance11
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.Location = New System.Drawing.Point(670, 440)
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.Name = "lblHojinZenkiKurikoshiKojoLimitgakuNo"
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.Size = New System.Drawing.Size(20, 84)
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.TabIndex = 142
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo.Text = "22"
        '
        'lblHojinZenkiSashihikiKijunzangakuNo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiSashihikiKijunzangakuNo.Appearance = Appearance12
        Me.lblHojinZenkiSashihikiKijunzangakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiSashihikiKijunzangakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiSashihikiKijunzangakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiSashihikiKijunzangakuNo.Location = New System.Drawing.Point(670, 356)
        Me.lblHojinZenkiSashihikiKijunzangakuNo.Name = "lblHojinZenkiSashihikiKijunzangakuNo"
        Me.lblHojinZenkiSashihikiKijunzangakuNo.Size = New System.Drawing.Size(20, 81)
        Me.lblHojinZenkiSashihikiKijunzangakuNo.TabIndex = 138
        Me.lblHojinZenkiSashihikiKijunzangakuNo.Text = "21"
        '
        'lblHojinTokiSpecialKojogakuNo
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHojinTokiSpecialKojogakuNo.Appearance = Appearance13
        Me.lblHojinTokiSpecialKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiSpecialKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiSpecialKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiSpecialKojogakuNo.Location = New System.Drawing.Point(273, 841)
        Me.lblHojinTokiSpecialKojogakuNo.Name = "lblHojinTokiSpecialKojogakuNo"
        Me.lblHojinTokiSpecialKojogakuNo.Size = New System.Drawing.Size(20, 50)
        Me.lblHojinTokiSpecialKojogakuNo.TabIndex = 103
        Me.lblHojinTokiSpecialKojogakuNo.Text = "20"
        '
        'lblHojinSpecialKojogaku2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblHojinSpecialKojogaku2.Appearance = Appearance14
        Me.lblHojinSpecialKojogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinSpecialKojogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinSpecialKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinSpecialKojogaku2.Location = New System.Drawing.Point(431, 846)
        Me.lblHojinSpecialKojogaku2.Name = "lblHojinSpecialKojogaku2"
        Me.lblHojinSpecialKojogaku2.Size = New System.Drawing.Size(228, 18)
        Me.lblHojinSpecialKojogaku2.TabIndex = 149
        Me.lblHojinSpecialKojogaku2.Text = "(20)＋(25)"
        '
        'lblHojinSpecialKojogaku1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHojinSpecialKojogaku1.Appearance = Appearance15
        Me.lblHojinSpecialKojogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinSpecialKojogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinSpecialKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinSpecialKojogaku1.JustifyFull = True
        Me.lblHojinSpecialKojogaku1.Location = New System.Drawing.Point(431, 818)
        Me.lblHojinSpecialKojogaku1.Name = "lblHojinSpecialKojogaku1"
        Me.lblHojinSpecialKojogaku1.Size = New System.Drawing.Size(232, 18)
        Me.lblHojinSpecialKojogaku1.TabIndex = 148
        Me.lblHojinSpecialKojogaku1.Text = "法人税額の特別控除額"
        '
        'txtHojinZenkiTokikurikoshiKojoKanogaku
        '
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Location = New System.Drawing.Point(702, 559)
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Name = "txtHojinZenkiTokikurikoshiKojoKanogaku"
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.ReadOnly = True
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.TabIndex = 14
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.TabStop = False
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku.Value = Nothing
        '
        'lblHojinZenkiTokikurikoshiKojoKanogaku2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.Appearance = Appearance16
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.Location = New System.Drawing.Point(459, 574)
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.Name = "lblHojinZenkiTokikurikoshiKojoKanogaku2"
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.Size = New System.Drawing.Size(204, 18)
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.TabIndex = 145
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2.Text = "((21)と(22)のうち少ない金額)"
        '
        'lblHojinZenkiTokikurikoshiKojoKanogaku1
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.Appearance = Appearance17
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.JustifyFull = True
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.Location = New System.Drawing.Point(451, 546)
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.Name = "lblHojinZenkiTokikurikoshiKojoKanogaku1"
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.Size = New System.Drawing.Size(218, 18)
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.TabIndex = 144
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1.Text = "同上のうち当期繰越税額控除可能額"
        '
        'lblHojinZenkiKurikoshiKojoLimitgaku2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.Appearance = Appearance18
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.Location = New System.Drawing.Point(459, 488)
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.Name = "lblHojinZenkiKurikoshiKojoLimitgaku2"
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.Size = New System.Drawing.Size(204, 18)
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.TabIndex = 141
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2.Text = "(27の計)"
        '
        'lblHojinZenkiKurikoshiKojoLimitgaku1
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.Appearance = Appearance19
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.JustifyFull = True
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.Location = New System.Drawing.Point(459, 460)
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.Name = "lblHojinZenkiKurikoshiKojoLimitgaku1"
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.Size = New System.Drawing.Size(204, 18)
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.TabIndex = 140
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1.Text = "繰越税額控除限度超過額"
        '
        'txtHojinZenkiKurikoshiKojoLimitgaku
        '
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    End Sub
End Class
