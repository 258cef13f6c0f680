Option Strict Off
Option Explicit On

Partial Public Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKokunaiKoyoshaKyuyoGaku
        '
        Me.txtKokunaiKoyoshaKyuyoGaku.Location = New System.Drawing.Point(19, 128)
        Me.txtKokunaiKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokunaiKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokunaiKoyoshaKyuyoGaku.Name = "txtKokunaiKoyoshaKyuyoGaku"
        Me.txtKokunaiKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokunaiKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKokunaiKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokunaiKoyoshaKyuyoGaku.TabIndex = 1
        Me.txtKokunaiKoyoshaKyuyoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKokunaiKoyoshaKyuyoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKokunaiKoyoshaKyuyoGaku.Value = Nothing
        '
        'txtKyuyoShiharaiKinGaku
        '
        Me.txtKyuyoShiharaiKinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoShiharaiKinGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyuyoShiharaiKinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoShiharaiKinGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoShiharaiKinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoShiharaiKinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoShiharaiKinGaku.Location = New System.Drawing.Point(180, 127)
        Me.txtKyuyoShiharaiKinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoShiharaiKinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoShiharaiKinGaku.Name = "txtKyuyoShiharaiKinGaku"
        Me.txtKyuyoShiharaiKinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyuyoShiharaiKinGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKyuyoShiharaiKinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoShiharaiKinGaku.TabIndex = 2
        Me.txtKyuyoShiharaiKinGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKyuyoShiharaiKinGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyuyoShiharaiKinGaku.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(1, 354)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine18.TabIndex = 2187
        Me.JalnorexLine18.TabStop = False
        '
        'lblKyuyoShiharaiKinGaku2
        '
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblKyuyoShiharaiKinGaku2.Appearance = Appearance76
        Me.lblKyuyoShiharaiKinGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuyoShiharaiKinGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoShiharaiKinGaku2.JustifyFull = True
        Me.lblKyuyoShiharaiKinGaku2.Location = New System.Drawing.Point(164, 59)
        Me.lblKyuyoShiharaiKinGaku2.Name = "lblKyuyoShiharaiKinGaku2"
        Me.lblKyuyoShiharaiKinGaku2.Size = New System.Drawing.Size(164, 20)
        Me.lblKyuyoShiharaiKinGaku2.TabIndex = 2349
        Me.lblKyuyoShiharaiKinGaku2.Text = "他の者から支払を受ける金額"
        '
        'pnlMiddle2
        '
        Me.pnlMiddle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaRate2)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaRate1)
        Me.pnlMiddle2.Controls.Add(Me.txtKoyoshaKyuyoShikyuZokaRate)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaRateNo)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaHikakkuKyuyoGaku2)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiHikakuKoyoshaKyuyoGaku2)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiKoyoshaKyuyoGaku2)
        Me.pnlMiddle2.Controls.Add(Me.txtChoseiHikakuKoyoshaKyuyoGaku)
        Me.pnlMiddle2.Controls.Add(Me.lblKojoNewKoyoshaKyuyoGaku2)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaGaku3)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaGaku2)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaGaku1)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1)
        Me.pnlMiddle2.Controls.Add(Me.lblKojoNewKoyoshaKyuyoGaku1)
        Me.pnlMiddle2.Controls.Add(Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku)
        Me.pnlMiddle2.Controls.Add(Me.txtKojoNewKoyoshaKyuyoGaku)
        Me.pnlMiddle2.Controls.Add(Me.txtKoyoshaKyuyoShikyuZokaGaku)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine102)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaGakuNo)
        Me.pnlMiddle2.Controls.Add(Me.lblKojoNewKoyoshaKyuyoGakuNo)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo)
        Me.pnlMiddle2.Controls.Add(Me.txtKoyoshaKyuyoGaku)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoGaku2)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoGaku1)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiHikakuKoyoshaKyuyoGaku1)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiHikakuKoyoshaKyuyoGakuNo)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiKoyoshaKyuyoGakuYen)
        Me.pnlMiddle2.Controls.Add(Me.lblKojoTaishoKoyosha)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine93)
        Me.pnlMiddle2.Controls.Add(Me.txtChoseiKoyoshaKyuyoGaku)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiKoyoshaKyuyoGaku1)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaHikakkuKyuyoGaku1)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine95)
        Me.pnlMiddle2.Controls.Add(Me.lblChoseiKoyoshaKyuyoGakuNo)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine96)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine97)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine98)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine99)
        Me.pnlMiddle2.Controls.Add(Me.txtKoyoshaHikakkuKyuyoGaku)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoGakuYen)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaHikakkuKyuyoGakuNo)
        Me.pnlMiddle2.Controls.Add(Me.lblKoyoshaKyuyoGakuNo)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine100)
        Me.pnlMiddle2.Controls.Add(Me.JalnorexLine101)
        Me.pnlMiddle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMiddle2.Location = New System.Drawing.Point(1, 232)
        Me.pnlMiddle2.Name = "pnlMiddle2"
        Me.pnlMiddle2.Size = New System.Drawing.Size(820, 277)
        Me.pnlMiddle2.TabIndex = 3
        Me.pnlMiddle2.TabStop = True
        '
        'lblKoyoshaKyuyoShikyuZokaRate2
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaRate2.Appearance = Appearance78
        Me.lblKoyoshaKyuyoShikyuZokaRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaRate2.Location = New System.Drawing.Point(2, 247)
        Me.lblKoyoshaKyuyoShikyuZokaRate2.Name = "lblKoyoshaKyuyoShikyuZokaRate2"
        Me.lblKoyoshaKyuyoShikyuZokaRate2.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoShikyuZokaRate2.TabIndex = 2449
        Me.lblKoyoshaKyuyoShikyuZokaRate2.Text = "⑩／⑨(⑨＝０の場合は０)"
        '
        'lblKoyoshaKyuyoShikyuZokaRate1
        '
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Appearance = Appearance77
        Me.lblKoyoshaKyuyoShikyuZokaRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaRate1.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Location = New System.Drawing.Point(2, 227)
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Name = "lblKoyoshaKyuyoShikyuZokaRate1"
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoShikyuZokaRate1.TabIndex = 2448
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Text = "雇用者給与等支給増加割合"
        '
        'txtKoyoshaKyuyoShikyuZokaRate
        '
        Me.txtKoyoshaKyuyoShikyuZokaRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKoyoshaKyuyoShikyuZokaRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaKyuyoShikyuZokaRate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoyoshaKyuyoShikyuZokaRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKoyoshaKyuyoShikyuZokaRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoShikyuZokaRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoShikyuZokaRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKoyoshaKyuyoShikyuZokaRate.Location = New System.Drawing.Point(278, 236)
        Me.txtKoyoshaKyuyoShikyuZokaRate.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 327680})
        Me.txtKoyoshaKyuyoShikyuZokaRate.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147155968})
        Me.txtKoyoshaKyuyoShikyuZokaRate.Name = "txtKoyoshaKyuyoShikyuZokaRate"
        Me.txtKoyoshaKyuyoShikyuZokaRate.ReadOnly = True
        Me.txtKoyoshaKyuyoShikyuZokaRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoshaKyuyoShikyuZokaRate.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoShikyuZokaRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoShikyuZokaRate.TabIndex = 4
        Me.txtKoyoshaKyuyoShikyuZokaRate.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKoyoshaKyuyoShikyuZokaRate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKoyoshaKyuyoShikyuZokaRate.Value = Nothing
        '
        'lblKoyoshaKyuyoShikyuZokaRateNo
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaRateNo.Appearance = Appearance79
        Me.lblKoyoshaKyuyoShikyuZokaRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaRateNo.Location = New System.Drawing.Point(250, 215)
        Me.lblKoyoshaKyuyoShikyuZokaRateNo.Name = "lblKoyoshaKyuyoShikyuZokaRateNo"
        Me.lblKoyoshaKyuyoShikyuZokaRateNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaKyuyoShikyuZokaRateNo.TabIndex = 2446
        Me.lblKoyoshaKyuyoShikyuZokaRateNo.Text = "⑪"
        '
        'lblKoyoshaHikakkuKyuyoGaku2
        '
        Me.lblKoyoshaHikakkuKyuyoGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaHikakkuKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKoyoshaHikakkuKyuyoGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoyoshaHikakkuKyuyoGaku2.IsEllipse = True
        Me.lblKoyoshaHikakkuKyuyoGaku2.Location = New System.Drawing.Point(118, 122)
        Me.lblKoyoshaHikakkuKyuyoGaku2.Name = "lblKoyoshaHikakkuKyuyoGaku2"
        Me.lblKoyoshaHikakkuKyuyoGaku2.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoshaHikakkuKyuyoGaku2.TabIndex = 2445
        Me.lblKoyoshaHikakkuKyuyoGaku2.TabStop = False
        Me.lblKoyoshaHikakkuKyuyoGaku2.Text = "26"
        Me.lblKoyoshaHikakkuKyuyoGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChoseiHikakuKoyoshaKyuyoGaku2
        '
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.IsEllipse = True
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(528, 122)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Name = "lblChoseiHikakuKoyoshaKyuyoGaku2"
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(14, 14)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.TabIndex = 2444
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.TabStop = False
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Text = "27"
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChoseiKoyoshaKyuyoGaku2
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGaku2.Appearance = Appearance81
        Me.lblChoseiKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(412, 60)
        Me.lblChoseiKoyoshaKyuyoGaku2.Name = "lblChoseiKoyoshaKyuyoGaku2"
        Me.lblChoseiKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblChoseiKoyoshaKyuyoGaku2.TabIndex = 2443
        Me.lblChoseiKoyoshaKyuyoGaku2.Text = "⑳"
        '
        'txtChoseiHikakuKoyoshaKyuyoGaku
        '
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Location = New System.Drawing.Point(686, 110)
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Name = "txtChoseiHikakuKoyoshaKyuyoGaku"
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.TabIndex = 6
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.TabStop = False
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Value = Nothing
        '
        'lblKojoNewKoyoshaKyuyoGaku2
        '
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblKojoNewKoyoshaKyuyoGaku2.Appearance = Appearance83
        Me.lblKojoNewKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoNewKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoNewKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(412, 247)
        Me.lblKojoNewKoyoshaKyuyoGaku2.Name = "lblKojoNewKoyoshaKyuyoGaku2"
        Me.lblKojoNewKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblKojoNewKoyoshaKyuyoGaku2.TabIndex = 2440
        Me.lblKojoNewKoyoshaKyuyoGaku2.Text = "(⑩と⑭のうち少ない金額)"
        '
        'lblChoseiKoyoshaKyuyoShikyuZokaGaku3
        '
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Appearance = Appearance85
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Location = New System.Drawing.Point(412, 192)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Name = "lblChoseiKoyoshaKyuyoShikyuZokaGaku3"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Size = New System.Drawing.Size(246, 16)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.TabIndex = 2439
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Text = "(マイナスの場合は０)"
        '
        'lblChoseiKoyoshaKyuyoShikyuZokaGaku2
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Appearance = Appearance84
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Location = New System.Drawing.Point(412, 177)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Name = "lblChoseiKoyoshaKyuyoShikyuZokaGaku2"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.TabIndex = 2438
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Text = "⑫－⑬"
        '
        'lblKoyoshaKyuyoShikyuZokaGaku3
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Appearance = Appearance86
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Location = New System.Drawing.Point(2, 192)
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Name = "lblKoyoshaKyuyoShikyuZokaGaku3"
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.TabIndex = 2437
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Text = "(マイナスの場合は０)"
        '
        'lblKoyoshaKyuyoShikyuZokaGaku2
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Appearance = Appearance87
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Location = New System.Drawing.Point(2, 177)
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Name = "lblKoyoshaKyuyoShikyuZokaGaku2"
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.TabIndex = 2436
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Text = "⑧－⑨"
        '
        'lblKoyoshaKyuyoShikyuZokaGaku1
        '
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Appearance = Appearance89
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Location = New System.Drawing.Point(2, 160)
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Name = "lblKoyoshaKyuyoShikyuZokaGaku1"
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.TabIndex = 2435
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Text = "雇用者給与等支給増加額"
        '
        'lblChoseiKoyoshaKyuyoShikyuZokaGaku1
        '
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Appearance = Appearance88
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.JustifyFull = True
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Location = New System.Drawing.Point(412, 160)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Name = "lblChoseiKoyoshaKyuyoShikyuZokaGaku1"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.TabIndex = 2434
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Text = "調整雇用者給与等支給増加額"
        '
        'lblKojoNewKoyoshaKyuyoGaku1
        '
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblKojoNewKoyoshaKyuyoGaku1.Appearance = Appearance80
        Me.lblKojoNewKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoNewKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoNewKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblKojoNewKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(412, 227)
        Me.lblKojoNewKoyoshaKyuyoGaku1.Name = "lblKojoNewKoyoshaKyuyoGaku1"
        Me.lblKojoNewKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKojoNewKoyoshaKyuyoGaku1.TabIndex = 2433
        Me.lblKojoNewKoyoshaKyuyoGaku1.Text = "控除対象雇用者給与等支給増加額"
        '
        'txtChoseiKoyoshaKyuyoShikyuZokaGaku
        '
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Location = New System.Drawing.Point(686, 174)
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Name = "txtChoseiKoyoshaKyuyoShikyuZokaGaku"
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.ReadOnly = True
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.TabIndex = 7
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.TabStop = False
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Value = Nothing
        '
        'txtKojoNewKoyoshaKyuyoGaku
        '
        Me.txtKojoNewKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoNewKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoNewKoyoshaKyuyoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoNewKoyoshaKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoNewKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoNewKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoNewKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoNewKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoNewKoyoshaKyuyoGaku.Location = New System.Drawing.Point(686, 236)
        Me.txtKojoNewKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoNewKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoNewKoyoshaKyuyoGaku.Name = "txtKojoNewKoyoshaKyuyoGaku"
        Me.txtKojoNewKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtKojoNewKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoNewKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoNewKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoNewKoyoshaKyuyoGaku.TabIndex = 8
        Me.txtKojoNewKoyoshaKyuyoGaku.TabStop = False
        Me.txtKojoNewKoyoshaKyuyoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKojoNewKoyoshaKyuyoGaku.Value = Nothing
        '
        'txtKoyoshaKyuyoShikyuZokaGaku
        '
        Me.txtKoyoshaKyuyoShikyuZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyoShikyuZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaKyuyoShikyuZokaGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyoShikyuZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoShikyuZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Location = New System.Drawing.Point(278, 173)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaKyuyoShikyuZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Name = "txtKoyoshaKyuyoShikyuZokaGaku"
    End Sub

End Class
