Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

    '''<summary>
    '''InitializeComponent() の内容を設定します。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance328 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance329 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHouKojoKingakuJodan
        '
        lblHouKojoKingakuJodan.Text = "(イ)"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.BLHeadLS
        Me.JalnorexLine5.Location = New System.Drawing.Point(287, 771)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine5.TabIndex = 2685
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.BLHeadLS
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 739)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine4.TabIndex = 2684
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.BLHeadLS
        Me.JalnorexLine3.Location = New System.Drawing.Point(287, 707)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine3.TabIndex = 2681
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.BLHeadLS
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 675)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine2.TabIndex = 2680
        Me.JalnorexLine2.TabStop = False
        '
        'lblTokiHojinzeiWarigakuGedan1x3
        '
        Appearance328.TextVAlignAsString = "Top"
        Me.lblTokiHojinzeiWarigakuGedan1x3.Appearance = Appearance328
        Me.lblTokiHojinzeiWarigakuGedan1x3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiHojinzeiWarigakuGedan1x3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiHojinzeiWarigakuGedan1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeiWarigakuGedan1x3.JustifyPaddingLeft = 15
        Me.lblTokiHojinzeiWarigakuGedan1x3.JustifyPaddingRight = 15
        Me.lblTokiHojinzeiWarigakuGedan1x3.Location = New System.Drawing.Point(3, 850)
        Me.lblTokiHojinzeiWarigakuGedan1x3.Name = "lblTokiHojinzeiWarigakuGedan1x3"
        Me.lblTokiHojinzeiWarigakuGedan1x3.Size = New System.Drawing.Size(220, 14)
        Me.lblTokiHojinzeiWarigakuGedan1x3.TabIndex = 2679
        Me.lblTokiHojinzeiWarigakuGedan1x3.Text = "第6号様式(その2)の⑦－⑧＋⑨－⑩)"
        '
        'lnLeft
        '
        Me.lnLeft.LineType = Framework.UI.JalnorexLine.LineTypes.BLBoldLSingleLS
        Me.lnLeft.LineWidth = 2
        Me.lnLeft.Location = New System.Drawing.Point(0, 0)
        Me.lnLeft.Name = "lnLeft"
        Me.lnLeft.Size = New System.Drawing.Size(2, 1452)
        Me.lnLeft.TabIndex = 0
        Me.lnLeft.TabStop = False
        '
        'lblKobanInyo31
        '
        Me.lblKobanInyo31.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanInyo31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobanInyo31.IsEllipse = True
        Me.lblKobanInyo31.Location = New System.Drawing.Point(80, 831)
        Me.lblKobanInyo31.Name = "lblKobanInyo31"
        Me.lblKobanInyo31.Size = New System.Drawing.Size(16, 16)
        Me.lblKobanInyo31.TabIndex = 2518
        Me.lblKobanInyo31.TabStop = False
        Me.lblKobanInyo31.Text = "33"
        Me.lblKobanInyo31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKobanInyo28
        '
        Me.lblKobanInyo28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanInyo28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobanInyo28.IsEllipse = True
        Me.lblKobanInyo28.Location = New System.Drawing.Point(11, 831)
        Me.lblKobanInyo28.Name = "lblKobanInyo28"
        Me.lblKobanInyo28.Size = New System.Drawing.Size(16, 16)
        Me.lblKobanInyo28.TabIndex = 2517
        Me.lblKobanInyo28.TabStop = False
        Me.lblKobanInyo28.Text = "30"
        Me.lblKobanInyo28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTokiHojinzeiWarigakuGedan1x2
        '
        Appearance329.TextVAlignAsString = "Top"
        Me.lblTokiHojinzeiWarigakuGedan1x2.Appearance = Appearance329
        Me.lblTokiHojinzeiWarigakuGedan1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiHojinzeiWarigakuGedan1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiHojinzeiWarigakuGedan1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeiWarigakuGedan1x2.JustifyPaddingLeft = 15
        Me.lblTokiHojinzeiWarigakuGedan1x2.JustifyPaddingRight = 15
        Me.lblTokiHojinzeiWarigakuGedan1x2.Location = New System.Drawing.Point(2, 833)
        Me.lblTokiHojinzeiWarigakuGedan1x2.Name = "lblTokiHojinzeiWarigakuGedan1x2"
        Me.lblTokiHojinzeiWarigakuGedan1x2.Size = New System.Drawing.Size(289, 13)
        Me.lblTokiHojinzeiWarigakuGedan1x2.TabIndex = 0
        Me.lblTokiHojinzeiWarigakuGedan1x2.Text = "(　 若しくは　 又は第6号様式の⑦－⑧＋⑨－⑩、"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Framework.UI.JalnorexLine.LineTypes.BLBoldLSingleLS
        Me.JalnorexLine88.LineWidth = 2
        Me.JalnorexLine88.Location = New System.Drawing.Point(465, 1452)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(2, 57)
        Me.JalnorexLine88.TabIndex = 2673
        Me.JalnorexLine88.TabStop = False
        '
        'lnRight
        '
        Me.lnRight.LineType = Framework.UI.JalnorexLine.LineTypes.BLBoldLSingleLS
        Me.lnRight.LineWidth = 2
        Me.lnRight.Location = New System.Drawing.Point(825, 0)
        Me.lnRight.Name = "lnRight"
        Me.lnRight.Size = New System.Drawing.Size(2, 1509)
        Me.lnRight.TabIndex = 0
        Me.lnRight.TabStop = False
        '
        'txtSpecialShichosonHojinzeiWarigaku
        '
        Me.txtSpecialShichosonHojinzeiWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShichosonHojinzeiWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShichosonHojinzeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtSpecialShichosonHojinzeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShichosonHojinzeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShichosonHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShichosonHojinzeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShichosonHojinzeiWarigaku.Location = New System.Drawing.Point(581, 1368)
        Me.txtSpecialShichosonHojinzeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShichosonHojinzeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShichosonHojinzeiWarigaku.Name = "txtSpecialShichosonHojinzeiWarigaku"
        Me.txtSpecialShichosonHojinzeiWarigaku.ReadOnly = True
        Me.txtSpecialShichosonHojinzeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtSpecialShichosonHojinzeiWarigaku.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialShichosonHojinzeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShichosonHojinzeiWarigaku.TabIndex = 94
        Me.txtSpecialShichosonHojinzeiWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShichosonHojinzeiWarigaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Framework.UI.JalnorexLine.LineTypes.BLBoldLSingleLS
        Me.JalnorexLine75.Location = New System.Drawing.Point(665, 1452)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine75.TabIndex = 2678
        Me.JalnorexLine75.TabStop = False
        '
        'txtTotalShichosonKojoSubekiForeignZei
        '
        Me.txtTotalShichosonKojoSubekiForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonKojoSubekiForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonKojoSubekiForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtTotalShichosonKojoSubekiForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonKojoSubekiForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalShichosonKojoSubekiForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonKojoSubekiForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonKojoSubekiForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalShichosonKojoSubekiForeignZei.Location = New System.Drawing.Point(467, 1427)
        Me.txtTotalShichosonKojoSubekiForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonKojoSubekiForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonKojoSubekiForeignZei.Name = "txtTotalShichosonKojoSubekiForeignZei"
        Me.txtTotalShichosonKojoSubekiForeignZei.ReadOnly = True
        Me.txtTotalShichosonKojoSubekiForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtTotalShichosonKojoSubekiForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtTotalShichosonKojoSubekiForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonKojoSubekiForeignZei.TabIndex = 101
        Me.txtTotalShichosonKojoSubekiForeignZei.TabStop = False
        Me.txtTotalShichosonKojoSubekiForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalShichosonKojoSubekiForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSpecialShichosonKojoSubekiForeignZei
        '
        Me.txtSpecialShichosonKojoSubekiForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShichosonKojoSubekiForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShichosonKojoSubekiForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtSpecialShichosonKojoSubekiForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShichosonKojoSubekiForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShichosonKojoSubekiForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShichosonKojoSubekiForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShichosonKojoSubekiForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShichosonKojoSubekiForeignZei.Location = New System.Drawing.Point(467, 1368)
        Me.txtSpecialShichosonKojoSubekiForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShichosonKojoSubekiForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShichosonKojoSubekiForeignZei.Name = "txtSpecialShichosonKojoSubekiForeignZei"
        Me.txtSpecialShichosonKojoSubekiForeignZei.ReadOnly = True
        Me.txtSpecialShichosonKojoSubekiForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtSpecialShichosonKojoSubekiForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialShichosonKojoSubekiForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShichosonKojoSubekiForeignZei.TabIndex = 93
        Me.txtSpecialShichosonKojoSubekiForeignZei.TabStop = False
        Me.txtSpecialShichosonKojoSubekiForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShichosonKojoSubekiForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTotalTodofukenKojoSubekiForeignZei
        '
        Me.txtTotalTodofukenKojoSubekiForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalTodofukenKojoSubekiForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalTodofukenKojoSubekiForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtTotalTodofukenKojoSubekiForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalTodofukenKojoSubekiForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalTodofukenKojoSubekiForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalTodofukenKojoSubekiForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalTodofukenKojoSubekiForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalTodofukenKojoSubekiForeignZei.Location = New System.Drawing.Point(467, 1398)
        Me.txtTotalTodofukenKojoSubekiForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalTodofukenKojoSubekiForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalTodofukenKojoSubekiForeignZei.Name = "txtTotalTodofukenKojoSubekiForeignZei"
        Me.txtTotalTodofukenKojoSubekiForeignZei.ReadOnly = True
        Me.txtTotalTodofukenKojoSubekiForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtTotalTodofukenKojoSubekiForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtTotalTodofukenKojoSubekiForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalTodofukenKojoSubekiForeignZei.TabIndex = 97
        Me.txtTotalTodofukenKojoSubekiForeignZei.TabStop = False
        Me.txtTotalTodofukenKojoSubekiForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalTodofukenKojoSubekiForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTotalShichosonJugyoshaSu
        '
        Me.txtTotalShichosonJugyoshaSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonJugyoshaSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonJugyoshaSu.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtTotalShichosonJugyoshaSu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonJugyoshaSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txtTotalShichosonJugyoshaSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonJugyoshaSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonJugyoshaSu.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txtTotalShichosonJugyoshaSu.Location = New System.Drawing.Point(409, 1427)
        Me.txtTotalShichosonJugyoshaSu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtTotalShichosonJugyoshaSu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonJugyoshaSu.Name = "txtTotalShichosonJugyoshaSu"
        Me.txtTotalShichosonJugyoshaSu.ReadOnly = True
        Me.txtTotalShichosonJugyoshaSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtTotalShichosonJugyoshaSu.Size = New System.Drawing.Size(54, 21)
        Me.txtTotalShichosonJugyoshaSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonJugyoshaSu.TabIndex = 100
        Me.txtTotalShichosonJugyoshaSu.TabStop = False
        Me.txtTotalShichosonJugyoshaSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalShichosonJugyoshaSu.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTotalTodofukenJugyoshaSu
        '
        Me.txtTotalTodofukenJugyoshaSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalTodofukenJugyoshaSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalTodofukenJugyoshaSu.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtTotalTodofukenJugyoshaSu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalTodofukenJugyoshaSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txtTotalTodofukenJugyoshaSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalTodofukenJugyoshaSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalTodofukenJugyoshaSu.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txtTotalTodofukenJugyoshaSu.Location = New System.Drawing.Point(409, 1398)
        Me.txtTotalTodofukenJugyoshaSu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtTotalTodofukenJugyoshaSu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalTodofukenJugyoshaSu.Name = "txtTotalTodofukenJugyoshaSu"
        Me.txtTotalTodofukenJugyoshaSu.ReadOnly = True
        Me.txtTotalTodofukenJugyoshaSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtTotalTodofukenJugyoshaSu.Size = New System.Drawing.Size(54, 21)
        Me.txtTotalTodofukenJugyoshaSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalTodofukenJugyoshaSu.TabIndex = 96
        Me.txtTotalTodofukenJugyoshaSu.TabStop = False
        Me.txtTotalTodofukenJugyoshaSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalTodofukenJugyoshaSu.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSpecialShichosonJugyoshaSu
        '
        Me.txtSpecialShichosonJugyoshaSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShichosonJugyoshaSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShichosonJugyoshaSu.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtSpecialShichosonJugyoshaSu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShichosonJugyoshaSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShichosonJugyoshaSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShichosonJugyoshaSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShichosonJugyoshaSu.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShichosonJugyoshaSu.Location = New System.Drawing.Point(409, 1368)
        Me.txtSpecialShichosonJugyoshaSu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSpecialShichosonJugyoshaSu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShichosonJugyoshaSu.Name = "txtSpecialShichosonJugyoshaSu"
        Me.txtSpecialShichosonJugyoshaSu.ReadOnly = True
        Me.txtSpecialShichosonJugyoshaSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtSpecialShichosonJugyoshaSu.Size = New System.Drawing.Size(54, 21)
        Me.txtSpecialShichosonJugyoshaSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShichosonJugyoshaSu.TabIndex = 92
        Me.txtSpecialShichosonJugyoshaSu.TabStop = False
        Me.txtSpecialShichosonJugyoshaSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShichosonJugyoshaSu.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTotalShichosonHojinzeiWarigaku
        '
        Me.txtTotalShichosonHojinzeiWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonHojinzeiWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonHojinzeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtTotalShichosonHojinzeiWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonHojinzeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalShichosonHojinzeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonHojinzeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalShichosonHojinzeiWarigaku.Location = New System.Drawing.Point(581, 1427)
        Me.txtTotalShichosonHojinzeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonHojinzeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonHojinzeiWarigaku.Name = "txtTotalShichosonHojinzeiWarigaku"
        Me.txtTotalShichosonHojinzeiWarigaku.ReadOnly = True
        Me.txtTotalShichosonHojinzeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtTotalShichosonHojinzeiWarigaku.Size = New System.Drawing.Size(110, 21)
        Me.txtTotalShichosonHojinzeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonHojinzeiWarigaku.TabIndex = 102
        Me.txtTotalShichosonHojinzeiWarigaku.TabStop = False
        Me.txtTotalShichosonHojinzeiWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalShichosonHojinzeiWarigaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTotalShichosonKojoForeignZei
        '
        Me.txtTotalShichosonKojoForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonKojoForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonKojoForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtTotalShichosonKojoForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonKojoForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalShichosonKojoForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonKojoForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonKojoForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalShichosonKojoForeignZei.Location = New System.Drawing.Point(696, 1427)
        Me.txtTotalShichosonKojoForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonKojoForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonKojoForeignZei.Name = "txtTotalShichosonKojoForeignZei"
        Me.txtTotalShichosonKojoForeignZei.ReadOnly = True
        Me.txtTotalShichosonKojoForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtTotalShichosonKojoForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtTotalShichosonKojoForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonKojoForeignZei.TabIndex = 103
        Me.txtTotalShichosonKojoForeignZei.TabStop = False
        Me.txtTotalShichosonKojoForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalShichosonKojoForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKojoMisaiKurikoshigakuShichoson
        '
        Me.txtKojoMisaiKurikoshigakuShichoson.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiKurikoshigakuShichoson.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiKurikoshigakuShichoson.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayAndInternalValueToNullValue
        Me.txtKojoMisaiKurikoshigakuShichoson.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiKurikoshigakuShichoson.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiKurikoshigakuShichoson.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiKurikoshigakuShichoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoMisaiKurikoshigakuShichoson.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiKurikoshigakuShichoson.Location = New System.Drawing.Point(696, 1484)
        Me.txtKojoMisaiKurikoshigakuShichoson.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiKurikoshigakuShichoson.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiKurikoshigakuShichoson.Name = "txtKojoMisaiKurikoshigakuShichoson"
        Me.txtKojoMisaiKurikoshigakuShichoson.ReadOnly = True
        Me.txtKojoMisaiKurikoshigakuShichoson.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.ZoomOutKey, GrapeCity.Win.Input.KeyActions.MoveToNextControlKey, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlKey})
        Me.txtKojoMisaiKurikoshigakuShichoson.Size = New System.Drawing.Size(110, 21)
        Me.txtKojoMisaiKurikoshigakuShichoson.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiKurikoshigakuShichoson.TabIndex = 105
        Me.txtKojoMisaiKurikoshigakuShichoson.TabStop = False
        Me.txtKojoMisaiKurikoshigakuShichoson.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoMisaiKurikoshigakuShichoson.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSpecialShichosonKojoForeignZei
        '
        Me.txtSpecialShichosonKojoForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
