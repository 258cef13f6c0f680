Option Strict Off
Option Explicit On

Partial Public Class frmHtsB06x06f
    Inherits Global.Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblSangyoKyosoryokuTokutei3
        '
        Me.lblSangyoKyosoryokuTokutei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoryokuTokutei3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokutei3.JustifyFull = True
        Me.lblSangyoKyosoryokuTokutei3.JustifyPaddingLeft = 5
        Me.lblSangyoKyosoryokuTokutei3.JustifyPaddingRight = 5
        Me.lblSangyoKyosoryokuTokutei3.Location = New System.Drawing.Point(6, 89)
        Me.lblSangyoKyosoryokuTokutei3.Name = "lblSangyoKyosoryokuTokutei3"
        Me.lblSangyoKyosoryokuTokutei3.Size = New System.Drawing.Size(244, 22)
        Me.lblSangyoKyosoryokuTokutei3.TabIndex = 2102
        Me.lblSangyoKyosoryokuTokutei3.Text = "取得した場合の法人税額の特別控除"
        '
        'lblSangyoKyosoryokuTokutei2
        '
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokutei2.Appearance = Appearance170
        Me.lblSangyoKyosoryokuTokutei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoryokuTokutei2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokutei2.JustifyFull = True
        Me.lblSangyoKyosoryokuTokutei2.JustifyPaddingLeft = 5
        Me.lblSangyoKyosoryokuTokutei2.JustifyPaddingRight = 5
        Me.lblSangyoKyosoryokuTokutei2.Location = New System.Drawing.Point(6, 70)
        Me.lblSangyoKyosoryokuTokutei2.Name = "lblSangyoKyosoryokuTokutei2"
        Me.lblSangyoKyosoryokuTokutei2.Size = New System.Drawing.Size(244, 22)
        Me.lblSangyoKyosoryokuTokutei2.TabIndex = 2099
        Me.lblSangyoKyosoryokuTokutei2.Text = "資産のうち特定商品生産用資産を"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(684, 0)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 171)
        Me.JalnorexLine24.TabIndex = 2098
        Me.JalnorexLine24.TabStop = False
        '
        'lblSangyoKyosoryokuTokutei1
        '
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokutei1.Appearance = Appearance161
        Me.lblSangyoKyosoryokuTokutei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoryokuTokutei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokutei1.JustifyFull = True
        Me.lblSangyoKyosoryokuTokutei1.JustifyPaddingLeft = 5
        Me.lblSangyoKyosoryokuTokutei1.JustifyPaddingRight = 5
        Me.lblSangyoKyosoryokuTokutei1.Location = New System.Drawing.Point(6, 50)
        Me.lblSangyoKyosoryokuTokutei1.Name = "lblSangyoKyosoryokuTokutei1"
        Me.lblSangyoKyosoryokuTokutei1.Size = New System.Drawing.Size(244, 22)
        Me.lblSangyoKyosoryokuTokutei1.TabIndex = 0
        Me.lblSangyoKyosoryokuTokutei1.Text = "産業競争力基盤強化商品生産用"
        '
        'lblSangyoKyosoryokuTokuteiGokei2
        '
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokuteiGokei2.Appearance = Appearance169
        Me.lblSangyoKyosoryokuTokuteiGokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuTokuteiGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiGokei2.Location = New System.Drawing.Point(550, 124)
        Me.lblSangyoKyosoryokuTokuteiGokei2.Name = "lblSangyoKyosoryokuTokuteiGokei2"
        Me.lblSangyoKyosoryokuTokuteiGokei2.Size = New System.Drawing.Size(122, 12)
        Me.lblSangyoKyosoryokuTokuteiGokei2.TabIndex = 0
        Me.lblSangyoKyosoryokuTokuteiGokei2.Text = "別表六(二十七)｢31」"
        '
        'txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei
        '
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(691, 137)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Name = "txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei"
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.TabIndex = 0
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.TabStop = False
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei
        '
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Location = New System.Drawing.Point(551, 137)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Name = "txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei"
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.TabIndex = 0
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.TabStop = False
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblSangyoKyosoryokuTokuteiGokei1
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokuteiGokei1.Appearance = Appearance176
        Me.lblSangyoKyosoryokuTokuteiGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiGokei1.Location = New System.Drawing.Point(257, 123)
        Me.lblSangyoKyosoryokuTokuteiGokei1.Name = "lblSangyoKyosoryokuTokuteiGokei1"
        Me.lblSangyoKyosoryokuTokuteiGokei1.Size = New System.Drawing.Size(265, 41)
        Me.lblSangyoKyosoryokuTokuteiGokei1.TabIndex = 0
        Me.lblSangyoKyosoryokuTokuteiGokei1.Text = "計"
        '
        'txtSangyoKyosoryokuTokuteiKojoKanogaku4
        '
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.Location = New System.Drawing.Point(551, 94)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.Name = "txtSangyoKyosoryokuTokuteiKojoKanogaku4"
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.TabIndex = 61
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiChokaKoseigaku4
        '
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Location = New System.Drawing.Point(691, 94)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Name = "txtSangyoKyosoryokuTokuteiChokaKoseigaku4"
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.TabIndex = 62
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Value = Nothing
        '
        'lblSangyoKyosoryokuTokuteiHakei4
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokuteiHakei4.Appearance = Appearance175
        Me.lblSangyoKyosoryokuTokuteiHakei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiHakei4.Location = New System.Drawing.Point(384, 100)
        Me.lblSangyoKyosoryokuTokuteiHakei4.Name = "lblSangyoKyosoryokuTokuteiHakei4"
        Me.lblSangyoKyosoryokuTokuteiHakei4.Size = New System.Drawing.Size(12, 12)
        Me.lblSangyoKyosoryokuTokuteiHakei4.TabIndex = 0
        Me.lblSangyoKyosoryokuTokuteiHakei4.Text = "～"
        '
        'txtSangyoKyosoryokuTokuteiKojoKanogaku3
        '
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.Location = New System.Drawing.Point(551, 64)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.Name = "txtSangyoKyosoryokuTokuteiKojoKanogaku3"
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.TabIndex = 57
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiChokaKoseigaku3
        '
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Location = New System.Drawing.Point(691, 64)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Name = "txtSangyoKyosoryokuTokuteiChokaKoseigaku3"
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.TabIndex = 58
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiJigyonendoTo3
        '
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.ButtonWidth = 10
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Day = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Era = "令和"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.EraNumber = 5
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.EraSetting = True
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Location = New System.Drawing.Point(404, 64)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Month = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Name = "txtSangyoKyosoryokuTokuteiJigyonendoTo3"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.TabIndex = 56
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3.Year = 0
        '
        'txtSangyoKyosoryokuTokuteiJigyonendoFrom3
        '
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.ButtonWidth = 10
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Day = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Era = "令和"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.EraNumber = 5
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.EraSetting = True
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Location = New System.Drawing.Point(262, 64)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Month = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Name = "txtSangyoKyosoryokuTokuteiJigyonendoFrom3"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.TabIndex = 55
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Year = 0
        '
        'lblSangyoKyosoryokuTokuteiHakei3
        '
        Appearance174.TextHAlignAsString = "Center"
        Appearance174.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokuteiHakei3.Appearance = Appearance174
        Me.lblSangyoKyosoryokuTokuteiHakei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiHakei3.Location = New System.Drawing.Point(384, 70)
        Me.lblSangyoKyosoryokuTokuteiHakei3.Name = "lblSangyoKyosoryokuTokuteiHakei3"
        Me.lblSangyoKyosoryokuTokuteiHakei3.Size = New System.Drawing.Size(12, 12)
        Me.lblSangyoKyosoryokuTokuteiHakei3.TabIndex = 0
        Me.lblSangyoKyosoryokuTokuteiHakei3.Text = "～"
        '
        'txtSangyoKyosoryokuTokuteiKojoKanogaku2
        '
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.Location = New System.Drawing.Point(551, 34)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.Name = "txtSangyoKyosoryokuTokuteiKojoKanogaku2"
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.TabIndex = 53
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiChokaKoseigaku2
        '
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Location = New System.Drawing.Point(691, 34)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Name = "txtSangyoKyosoryokuTokuteiChokaKoseigaku2"
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.TabIndex = 54
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiJigyonendoTo2
        '
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.ButtonWidth = 10
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Day = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Era = "令和"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.EraNumber = 5
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.EraSetting = True
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Location = New System.Drawing.Point(404, 34)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Month = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Name = "txtSangyoKyosoryokuTokuteiJigyonendoTo2"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.TabIndex = 52
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2.Year = 0
        '
        'txtSangyoKyosoryokuTokuteiJigyonendoFrom2
        '
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.ButtonWidth = 10
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Day = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Era = "令和"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.EraNumber = 5
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.EraSetting = True
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Location = New System.Drawing.Point(262, 34)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Month = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Name = "txtSangyoKyosoryokuTokuteiJigyonendoFrom2"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.TabIndex = 51
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Year = 0
        '
        'lblSangyoKyosoryokuTokuteiHakei2
        '
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokuteiHakei2.Appearance = Appearance173
        Me.lblSangyoKyosoryokuTokuteiHakei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiHakei2.Location = New System.Drawing.Point(384, 40)
        Me.lblSangyoKyosoryokuTokuteiHakei2.Name = "lblSangyoKyosoryokuTokuteiHakei2"
        Me.lblSangyoKyosoryokuTokuteiHakei2.Size = New System.Drawing.Size(12, 12)
        Me.lblSangyoKyosoryokuTokuteiHakei2.TabIndex = 0
        Me.lblSangyoKyosoryokuTokuteiHakei2.Text = "～"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(255, 120)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine35.TabIndex = 0
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(255, 90)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine36.TabIndex = 0
        Me.JalnorexLine36.TabStop = False
    End Sub

End Class
