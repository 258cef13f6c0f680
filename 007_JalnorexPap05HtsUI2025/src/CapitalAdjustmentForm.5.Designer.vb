Option Strict Off
Option Explicit On

Partial Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'txtShihonGassanKishuGaku
        '
        Me.txtShihonGassanKishuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonGassanKishuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonGassanKishuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonGassanKishuGaku.Location = New System.Drawing.Point(204, 665)
        Me.txtShihonGassanKishuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonGassanKishuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonGassanKishuGaku.Name = "txtShihonGassanKishuGaku"
        Me.txtShihonGassanKishuGaku.ReadOnly = True
        Me.txtShihonGassanKishuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonGassanKishuGaku.Size = New System.Drawing.Size(136, 21)
        Me.txtShihonGassanKishuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonGassanKishuGaku.TabIndex = 24
        Me.txtShihonGassanKishuGaku.TabStop = False
        Me.txtShihonGassanKishuGaku.Value = Nothing
        '
        'lblShihonGassanKingaku2
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShihonGassanKingaku2.Appearance = Appearance10
        Me.lblShihonGassanKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihonGassanKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonGassanKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblShihonGassanKingaku2.JustifyFull = True
        Me.lblShihonGassanKingaku2.Location = New System.Drawing.Point(4, 676)
        Me.lblShihonGassanKingaku2.Name = "lblShihonGassanKingaku2"
        Me.lblShihonGassanKingaku2.Size = New System.Drawing.Size(172, 18)
        Me.lblShihonGassanKingaku2.TabIndex = 1967
        Me.lblShihonGassanKingaku2.Text = "の額の合算額"
        '
        'lblShihonGassanKingaku1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShihonGassanKingaku1.Appearance = Appearance11
        Me.lblShihonGassanKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihonGassanKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonGassanKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblShihonGassanKingaku1.JustifyFull = True
        Me.lblShihonGassanKingaku1.Location = New System.Drawing.Point(4, 660)
        Me.lblShihonGassanKingaku1.Name = "lblShihonGassanKingaku1"
        Me.lblShihonGassanKingaku1.Size = New System.Drawing.Size(172, 16)
        Me.lblShihonGassanKingaku1.TabIndex = 1966
        Me.lblShihonGassanKingaku1.Text = "資本金の額及び資本準備金"
        '
        'txtKoyoShiKyuZokaGaku
        '
        Me.txtKoyoShiKyuZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoShiKyuZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoShiKyuZokaGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoyoShiKyuZokaGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoyoShiKyuZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoShiKyuZokaGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoyoShiKyuZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoShiKyuZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoShiKyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoShiKyuZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoShiKyuZokaGaku.Location = New System.Drawing.Point(272, 374)
        Me.txtKoyoShiKyuZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoShiKyuZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoShiKyuZokaGaku.Name = "txtKoyoShiKyuZokaGaku"
        Me.txtKoyoShiKyuZokaGaku.ReadOnly = True
        Me.txtKoyoShiKyuZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoShiKyuZokaGaku.Size = New System.Drawing.Size(136, 21)
        Me.txtKoyoShiKyuZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoShiKyuZokaGaku.TabIndex = 9
        Me.txtKoyoShiKyuZokaGaku.TabStop = False
        Me.txtKoyoShiKyuZokaGaku.Value = Nothing
        '
        'lblKoyoShiKyuZokaGakuNo
        '
        Me.lblKoyoShiKyuZokaGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoShiKyuZokaGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoShiKyuZokaGakuNo.JustifyFull = True
        Me.lblKoyoShiKyuZokaGakuNo.Location = New System.Drawing.Point(247, 374)
        Me.lblKoyoShiKyuZokaGakuNo.Name = "lblKoyoShiKyuZokaGakuNo"
        Me.lblKoyoShiKyuZokaGakuNo.Size = New System.Drawing.Size(20, 16)
        Me.lblKoyoShiKyuZokaGakuNo.TabIndex = 1964
        Me.lblKoyoShiKyuZokaGakuNo.Text = "⑩"
        '
        'lblKoyoShiKyuZokaGaku
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKoyoShiKyuZokaGaku.Appearance = Appearance3
        Me.lblKoyoShiKyuZokaGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoShiKyuZokaGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoyoShiKyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKoyoShiKyuZokaGaku.Location = New System.Drawing.Point(4, 368)
        Me.lblKoyoShiKyuZokaGaku.Name = "lblKoyoShiKyuZokaGaku"
        Me.lblKoyoShiKyuZokaGaku.Size = New System.Drawing.Size(240, 15)
        Me.lblKoyoShiKyuZokaGaku.TabIndex = 1962
        Me.lblKoyoShiKyuZokaGaku.Text = "雇用者給与等支給増加額"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(2, 365)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine7.TabIndex = 1960
        Me.JalnorexLine7.TabStop = False
        '
        'txtRenketsuShihonZoka
        '
        Me.txtRenketsuShihonZoka.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtRenketsuShihonZoka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuShihonZoka.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRenketsuShihonZoka.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtRenketsuShihonZoka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRenketsuShihonZoka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuShihonZoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtRenketsuShihonZoka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRenketsuShihonZoka.Location = New System.Drawing.Point(524, 706)
        Me.txtRenketsuShihonZoka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRenketsuShihonZoka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRenketsuShihonZoka.Name = "txtRenketsuShihonZoka"
        Me.txtRenketsuShihonZoka.ReadOnly = True
        Me.txtRenketsuShihonZoka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRenketsuShihonZoka.Size = New System.Drawing.Size(132, 22)
        Me.txtRenketsuShihonZoka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuShihonZoka.TabIndex = 5
        Me.txtRenketsuShihonZoka.Value = Nothing
        '
        'txtRenketsuShihonGensho
        '
        Me.txtRenketsuShihonGensho.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtRenketsuShihonGensho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuShihonGensho.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRenketsuShihonGensho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtRenketsuShihonGensho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRenketsuShihonGensho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuShihonGensho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtRenketsuShihonGensho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRenketsuShihonGensho.Location = New System.Drawing.Point(364, 706)
        Me.txtRenketsuShihonGensho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRenketsuShihonGensho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRenketsuShihonGensho.Name = "txtRenketsuShihonGensho"
        Me.txtRenketsuShihonGensho.ReadOnly = True
        Me.txtRenketsuShihonGensho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRenketsuShihonGensho.Size = New System.Drawing.Size(136, 20)
        Me.txtRenketsuShihonGensho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuShihonGensho.TabIndex = 4
        Me.txtRenketsuShihonGensho.Value = Nothing
        '
        'txtShihonKingakuZoka
        '
        Me.txtShihonKingakuZoka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKingakuZoka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKingakuZoka.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonKingakuZoka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKingakuZoka.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKingakuZoka.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonKingakuZoka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKingakuZoka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKingakuZoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonKingakuZoka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKingakuZoka.Location = New System.Drawing.Point(524, 629)
        Me.txtShihonKingakuZoka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonKingakuZoka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonKingakuZoka.Name = "txtShihonKingakuZoka"
        Me.txtShihonKingakuZoka.ReadOnly = True
        Me.txtShihonKingakuZoka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonKingakuZoka.Size = New System.Drawing.Size(133, 22)
        Me.txtShihonKingakuZoka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKingakuZoka.TabIndex = 22
        Me.txtShihonKingakuZoka.TabStop = False
        Me.txtShihonKingakuZoka.Value = Nothing
        '
        'txtShihonKingakuGensho
        '
        Me.txtShihonKingakuGensho.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKingakuGensho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKingakuGensho.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonKingakuGensho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKingakuGensho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKingakuGensho.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonKingakuGensho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKingakuGensho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKingakuGensho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonKingakuGensho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKingakuGensho.Location = New System.Drawing.Point(364, 629)
        Me.txtShihonKingakuGensho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonKingakuGensho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonKingakuGensho.Name = "txtShihonKingakuGensho"
        Me.txtShihonKingakuGensho.ReadOnly = True
        Me.txtShihonKingakuGensho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonKingakuGensho.Size = New System.Drawing.Size(136, 20)
        Me.txtShihonKingakuGensho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKingakuGensho.TabIndex = 21
        Me.txtShihonKingakuGensho.TabStop = False
        Me.txtShihonKingakuGensho.Value = Nothing
        '
        'lblTannendoSonekiNo1
        '
        Me.lblTannendoSonekiNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblTannendoSonekiNo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTannendoSonekiNo1.IsEllipse = True
        Me.lblTannendoSonekiNo1.Location = New System.Drawing.Point(62, 214)
        Me.lblTannendoSonekiNo1.Name = "lblTannendoSonekiNo1"
        Me.lblTannendoSonekiNo1.Size = New System.Drawing.Size(14, 14)
        Me.lblTannendoSonekiNo1.TabIndex = 1955
        Me.lblTannendoSonekiNo1.TabStop = False
        Me.lblTannendoSonekiNo1.Text = "68"
        Me.lblTannendoSonekiNo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTougaiJigyoNendoTsukisuu
        '
        Me.txtTougaiJigyoNendoTsukisuu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTougaiJigyoNendoTsukisuu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTougaiJigyoNendoTsukisuu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTougaiJigyoNendoTsukisuu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTougaiJigyoNendoTsukisuu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTougaiJigyoNendoTsukisuu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTougaiJigyoNendoTsukisuu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTougaiJigyoNendoTsukisuu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTougaiJigyoNendoTsukisuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTougaiJigyoNendoTsukisuu.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTougaiJigyoNendoTsukisuu.Location = New System.Drawing.Point(780, 100)
        Me.txtTougaiJigyoNendoTsukisuu.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTougaiJigyoNendoTsukisuu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTougaiJigyoNendoTsukisuu.Name = "txtTougaiJigyoNendoTsukisuu"
        Me.txtTougaiJigyoNendoTsukisuu.ReadOnly = True
        Me.txtTougaiJigyoNendoTsukisuu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTougaiJigyoNendoTsukisuu.Size = New System.Drawing.Size(20, 24)
        Me.txtTougaiJigyoNendoTsukisuu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTougaiJigyoNendoTsukisuu.TabIndex = 12
        Me.txtTougaiJigyoNendoTsukisuu.TabStop = False
        Me.txtTougaiJigyoNendoTsukisuu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTougaiJigyoNendoTsukisuu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTougaiJigyoNendoTsukisuu.Value = Nothing
        '
        'txtUchiHoshukyuyoGaku
        '
        Me.txtUchiHoshukyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUchiHoshukyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUchiHoshukyuyoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtUchiHoshukyuyoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUchiHoshukyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUchiHoshukyuyoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUchiHoshukyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtUchiHoshukyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUchiHoshukyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUchiHoshukyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtUchiHoshukyuyoGaku.Location = New System.Drawing.Point(340, 270)
        Me.txtUchiHoshukyuyoGaku.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtUchiHoshukyuyoGaku.MinValue = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.txtUchiHoshukyuyoGaku.Name = "txtUchiHoshukyuyoGaku"
        Me.txtUchiHoshukyuyoGaku.ReadOnly = True
        Me.txtUchiHoshukyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUchiHoshukyuyoGaku.Size = New System.Drawing.Size(48, 24)
        Me.txtUchiHoshukyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUchiHoshukyuyoGaku.TabIndex = 6
        Me.txtUchiHoshukyuyoGaku.TabStop = False
        Me.txtUchiHoshukyuyoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtUchiHoshukyuyoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtUchiHoshukyuyoGaku.Value = Nothing
        '
        'lblShihontouKingakuNo
        '
        Me.lblShihontouKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihontouKingakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihontouKingakuNo.JustifyFull = True
        Me.lblShihontouKingakuNo.Location = New System.Drawing.Point(660, 70)
        Me.lblShihontouKingakuNo.Name = "lblShihontouKingakuNo"
        Me.lblShihontouKingakuNo.Size = New System.Drawing.Size(20, 16)
        Me.lblShihontouKingakuNo.TabIndex = 1836
        Me.lblShihontouKingakuNo.Text = "⑫"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(656, 62)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 480)
        Me.JalnorexLine41.TabIndex = 1790
        Me.JalnorexLine41.TabStop = False
        '
        'txtGengakuRiyu
        '
        Me.txtGengakuRiyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGengakuRiyu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGengakuRiyu.HighlightText = True
        Me.txtGengakuRiyu.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGengakuRiyu.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtGengakuRiyu.IsScaleChanging = False
        Me.txtGengakuRiyu.Location = New System.Drawing.Point(232, 768)
        Me.txtGengakuRiyu.MaxLength = 30
        Me.txtGengakuRiyu.MaxRow = 4
        Me.txtGengakuRiyu.Name = "txtGengakuRiyu"
        Me.txtGengakuRiyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtGengakuRiyu.Size = New System.Drawing.Size(248, 70)
        Me.txtGengakuRiyu.TabIndex = 6
        Me.txtGengakuRiyu.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(410, 36)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 505)
        Me.JalnorexLine44.TabIndex = 1950
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(776, 95)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine42.TabIndex = 1949
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(336, 265)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine40.TabIndex = 1948
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 582)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 286)
        Me.JalnorexLine39.TabIndex = 1947
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(824, 582)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(2, 286)
        Me.JalnorexLine22.TabIndex = 1946
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.LineWidth = 2
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 866)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine17.TabIndex = 1945
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 582)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine10.TabIndex = 1944
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(628, 314)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine38.TabIndex = 1938
        Me.JalnorexLine38.TabStop = False
        '
        'lblUchiUnder1Cho6
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblUchiUnder1Cho6.Appearance = Appearance4
        Me.lblUchiUnder1Cho6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder1Cho6.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder1Cho6.Location = New System.Drawing.Point(628, 316)
        Me.lblUchiUnder1Cho6.Name = "lblUchiUnder1Cho6"
        Me.lblUchiUnder1Cho6.Size = New System.Drawing.Size(22, 13)
        Me.lblUchiUnder1Cho6.TabIndex = 1936
        Me.lblUchiUnder1Cho6.Text = "100"
        '
        'lblUchiUnder1Cho3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblUchiUnder1Cho3.Appearance = Appearance7
        Me.lblUchiUnder1Cho3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder1Cho3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblUchiUnder1Cho3.Location = New System.Drawing.Point(632, 302)
        Me.lblUchiUnder1Cho3.Name = "lblUchiUnder1Cho3"
        Me.lblUchiUnder1Cho3.Size = New System.Drawing.Size(16, 13)
        Me.lblUchiUnder1Cho3.TabIndex = 1935
        Me.lblUchiUnder1Cho3.Text = "25"
        '
        'lblUchiUnder1Cho2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblUchiUnder1Cho2.Appearance = Appearance2
        Me.lblUchiUnder1Cho2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder1Cho2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder1Cho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiUnder1Cho2.Location = New System.Drawing.Point(608, 300)
        Me.lblUchiUnder1Cho2.Name = "lblUchiUnder1Cho2"
        Me.lblUchiUnder1Cho2.Size = New System.Drawing.Size(48, 32)
        Me.lblUchiUnder1Cho2.TabIndex = 1937
        Me.lblUchiUnder1Cho2.Text = "×"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(36, 332)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(788, 1)
        Me.JalnorexLine29.TabIndex = 1666
        Me.JalnorexLine29.TabStop = False
        '
        'lblUchiUnder1Cho5
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblUchiUnder1Cho5.Appearance = Appearance1
        Me.lblUchiUnder1Cho5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder1Cho5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder1Cho5.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder1Cho5.Location = New System.Drawing.Point(592, 300)
        Me.lblUchiUnder1Cho5.Name = "lblUchiUnder1Cho5"
        Me.lblUchiUnder1Cho5.Size = New System.Drawing.Size(20, 34)
        Me.lblUchiUnder1Cho5.TabIndex = 1934
        Me.lblUchiUnder1Cho5.Text = "〕"
        '
        'lblUchiUnder1Cho7
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblUchiUnder1Cho7.Appearance = Appearance6
        Me.lblUchiUnder1Cho7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder1Cho7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder1Cho7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiUnder1Cho7.Location = New System.Drawing.Point(428, 316)
        Me.lblUchiUnder1Cho7.Name = "lblUchiUnder1Cho7"
        Me.lblUchiUnder1Cho7.Size = New System.Drawing.Size(164, 16)
        Me.lblUchiUnder1Cho7.TabIndex = 1933
        Me.lblUchiUnder1Cho7.Text = "1兆円以下の金額"
        '
        'lblUchiUnder1Cho1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblUchiUnder1Cho1.Appearance = Appearance5
        Me.lblUchiUnder1Cho1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder1Cho1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder1Cho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiUnder1Cho1.Location = New System.Drawing.Point(428, 300)
        Me.lblUchiUnder1Cho1.Name = "lblUchiUnder1Cho1"
        Me.lblUchiUnder1Cho1.Size = New System.Drawing.Size(164, 16)
    End Sub
#End Region

End Class
