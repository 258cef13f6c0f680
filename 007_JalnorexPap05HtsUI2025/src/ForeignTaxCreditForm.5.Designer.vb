Option Strict Off
Option Explicit On

Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

#Region "コンポーネント"

    ''' <summary>
    ''' コンポーネント初期化処理(専用メソッド)
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtSpecialgaiShokeiShichosonKojoSubekiForeignZei
        '
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.Location = New System.Drawing.Point(467, 1310)
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.Name = "txtSpecialgaiShokeiShichosonKojoSubekiForeignZei"
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.ReadOnly = True
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.TabIndex = 83
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.TabStop = False
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ThickLine
        Me.JalnorexLine65.Location = New System.Drawing.Point(326, 965)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 488)
        Me.JalnorexLine65.TabIndex = 2630
        Me.JalnorexLine65.TabStop = False
        '
        'txtSpecialTodofukenJugyoshaSu
        '
        Me.txtSpecialTodofukenJugyoshaSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTodofukenJugyoshaSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialTodofukenJugyoshaSu.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialTodofukenJugyoshaSu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTodofukenJugyoshaSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txtSpecialTodofukenJugyoshaSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTodofukenJugyoshaSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialTodofukenJugyoshaSu.Format = New GrapeCity.Win.Input.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txtSpecialTodofukenJugyoshaSu.Location = New System.Drawing.Point(409, 1339)
        Me.txtSpecialTodofukenJugyoshaSu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSpecialTodofukenJugyoshaSu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialTodofukenJugyoshaSu.Name = "txtSpecialTodofukenJugyoshaSu"
        Me.txtSpecialTodofukenJugyoshaSu.ReadOnly = True
        Me.txtSpecialTodofukenJugyoshaSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialTodofukenJugyoshaSu.Size = New System.Drawing.Size(54, 21)
        Me.txtSpecialTodofukenJugyoshaSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTodofukenJugyoshaSu.TabIndex = 88
        Me.txtSpecialTodofukenJugyoshaSu.TabStop = False
        Me.txtSpecialTodofukenJugyoshaSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialTodofukenJugyoshaSu.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ThickLine
        Me.JalnorexLine70.Location = New System.Drawing.Point(32, 1008)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 385)
        Me.JalnorexLine70.TabIndex = 2632
        Me.JalnorexLine70.TabStop = False
        '
        'txtSpecialTodofukenKojoSubekiForeignZei
        '
        Me.txtSpecialTodofukenKojoSubekiForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTodofukenKojoSubekiForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialTodofukenKojoSubekiForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialTodofukenKojoSubekiForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTodofukenKojoSubekiForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialTodofukenKojoSubekiForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTodofukenKojoSubekiForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialTodofukenKojoSubekiForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialTodofukenKojoSubekiForeignZei.Location = New System.Drawing.Point(467, 1339)
        Me.txtSpecialTodofukenKojoSubekiForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialTodofukenKojoSubekiForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialTodofukenKojoSubekiForeignZei.Name = "txtSpecialTodofukenKojoSubekiForeignZei"
        Me.txtSpecialTodofukenKojoSubekiForeignZei.ReadOnly = True
        Me.txtSpecialTodofukenKojoSubekiForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialTodofukenKojoSubekiForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialTodofukenKojoSubekiForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTodofukenKojoSubekiForeignZei.TabIndex = 89
        Me.txtSpecialTodofukenKojoSubekiForeignZei.TabStop = False
        Me.txtSpecialTodofukenKojoSubekiForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialTodofukenKojoSubekiForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblColumnHeader6_1
        '
        Appearance160.TextHAlignAsString = "Center"
        Appearance160.TextVAlignAsString = "Middle"
        Me.lblColumnHeader6_1.Appearance = Appearance160
        Me.lblColumnHeader6_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader6_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader6_1.JustifyFull = True
        Me.lblColumnHeader6_1.JustifyPaddingLeft = 1
        Me.lblColumnHeader6_1.JustifyPaddingRight = 1
        Me.lblColumnHeader6_1.Location = New System.Drawing.Point(584, 986)
        Me.lblColumnHeader6_1.Name = "lblColumnHeader6_1"
        Me.lblColumnHeader6_1.Size = New System.Drawing.Size(106, 25)
        Me.lblColumnHeader6_1.TabIndex = 2597
        Me.lblColumnHeader6_1.Text = "算定した法"
        '
        'txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei
        '
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.Location = New System.Drawing.Point(467, 1282)
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.Name = "txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei"
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.ReadOnly = True
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.TabIndex = 80
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.TabStop = False
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblColumnHeader6_2
        '
        Appearance162.TextHAlignAsString = "Center"
        Appearance162.TextVAlignAsString = "Top"
        Me.lblColumnHeader6_2.Appearance = Appearance162
        Me.lblColumnHeader6_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader6_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader6_2.JustifyFull = True
        Me.lblColumnHeader6_2.JustifyPaddingLeft = 1
        Me.lblColumnHeader6_2.JustifyPaddingRight = 25
        Me.lblColumnHeader6_2.Location = New System.Drawing.Point(584, 1011)
        Me.lblColumnHeader6_2.Name = "lblColumnHeader6_2"
        Me.lblColumnHeader6_2.Size = New System.Drawing.Size(106, 25)
        Me.lblColumnHeader6_2.TabIndex = 2598
        Me.lblColumnHeader6_2.Text = "人税割額"
        '
        'txtSpecialgaiShokeiShichosonHojinzeiWarigaku
        '
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.Location = New System.Drawing.Point(581, 1310)
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.Name = "txtSpecialgaiShokeiShichosonHojinzeiWarigaku"
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.ReadOnly = True
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.TabIndex = 84
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.TabStop = False
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblColumnHeader7_1
        '
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblColumnHeader7_1.Appearance = Appearance163
        Me.lblColumnHeader7_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader7_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader7_1.JustifyFull = True
        Me.lblColumnHeader7_1.JustifyPaddingLeft = 1
        Me.lblColumnHeader7_1.JustifyPaddingRight = 1
        Me.lblColumnHeader7_1.Location = New System.Drawing.Point(697, 986)
        Me.lblColumnHeader7_1.Name = "lblColumnHeader7_1"
        Me.lblColumnHeader7_1.Size = New System.Drawing.Size(108, 25)
        Me.lblColumnHeader7_1.TabIndex = 2599
        Me.lblColumnHeader7_1.Text = "控除する外"
        '
        'txtSpecialgaiShokeiShichosonKojoForeignZei
        '
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.Location = New System.Drawing.Point(696, 1310)
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.Name = "txtSpecialgaiShokeiShichosonKojoForeignZei"
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.ReadOnly = True
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.TabIndex = 85
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.TabStop = False
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblColumnHeader7_2
        '
        Appearance164.TextHAlignAsString = "Center"
        Appearance164.TextVAlignAsString = "Top"
        Me.lblColumnHeader7_2.Appearance = Appearance164
        Me.lblColumnHeader7_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader7_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader7_2.JustifyFull = True
        Me.lblColumnHeader7_2.JustifyPaddingLeft = 1
        Me.lblColumnHeader7_2.JustifyPaddingRight = 25
        Me.lblColumnHeader7_2.Location = New System.Drawing.Point(697, 1011)
        Me.lblColumnHeader7_2.Name = "lblColumnHeader7_2"
        Me.lblColumnHeader7_2.Size = New System.Drawing.Size(104, 25)
        Me.lblColumnHeader7_2.TabIndex = 2600
        Me.lblColumnHeader7_2.Text = "国税額"
        '
        'txtSpecialTodofukenKojoForeignZei
        '
        Me.txtSpecialTodofukenKojoForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTodofukenKojoForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialTodofukenKojoForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialTodofukenKojoForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialTodofukenKojoForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialTodofukenKojoForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTodofukenKojoForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialTodofukenKojoForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialTodofukenKojoForeignZei.Location = New System.Drawing.Point(696, 1339)
        Me.txtSpecialTodofukenKojoForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialTodofukenKojoForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialTodofukenKojoForeignZei.Name = "txtSpecialTodofukenKojoForeignZei"
        Me.txtSpecialTodofukenKojoForeignZei.ReadOnly = True
        Me.txtSpecialTodofukenKojoForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialTodofukenKojoForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialTodofukenKojoForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialTodofukenKojoForeignZei.TabIndex = 91
        Me.txtSpecialTodofukenKojoForeignZei.TabStop = False
        Me.txtSpecialTodofukenKojoForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialTodofukenKojoForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblColumnHeader5_1
        '
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblColumnHeader5_1.Appearance = Appearance165
        Me.lblColumnHeader5_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader5_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader5_1.JustifyFull = True
        Me.lblColumnHeader5_1.JustifyPaddingLeft = 1
        Me.lblColumnHeader5_1.JustifyPaddingRight = 1
        Me.lblColumnHeader5_1.Location = New System.Drawing.Point(468, 986)
        Me.lblColumnHeader5_1.Name = "lblColumnHeader5_1"
        Me.lblColumnHeader5_1.Size = New System.Drawing.Size(109, 25)
        Me.lblColumnHeader5_1.TabIndex = 2601
        Me.lblColumnHeader5_1.Text = "控除すべき"
        '
        'txtSpecialgaiShokeiTodofukenHojinzeiWarigaku
        '
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.Location = New System.Drawing.Point(581, 1282)
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.Name = "txtSpecialgaiShokeiTodofukenHojinzeiWarigaku"
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.ReadOnly = True
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.TabIndex = 81
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.TabStop = False
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblColumnHeader5_2
        '
        Appearance166.TextHAlignAsString = "Center"
        Appearance166.TextVAlignAsString = "Top"
        Me.lblColumnHeader5_2.Appearance = Appearance166
        Me.lblColumnHeader5_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader5_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader5_2.JustifyFull = True
        Me.lblColumnHeader5_2.JustifyPaddingLeft = 1
        Me.lblColumnHeader5_2.JustifyPaddingRight = 25
        Me.lblColumnHeader5_2.Location = New System.Drawing.Point(468, 1011)
        Me.lblColumnHeader5_2.Name = "lblColumnHeader5_2"
        Me.lblColumnHeader5_2.Size = New System.Drawing.Size(109, 25)
        Me.lblColumnHeader5_2.TabIndex = 2602
        Me.lblColumnHeader5_2.Text = "外国税額"
        '
        'txtSpecialgaiShokeiTodofukenKojoForeignZei
        '
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToEmpty
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.Location = New System.Drawing.Point(696, 1282)
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.Name = "txtSpecialgaiShokeiTodofukenKojoForeignZei"
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.ReadOnly = True
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.Modified, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.Size = New System.Drawing.Size(110, 21)
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.TabIndex = 82
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.TabStop = False
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblColumnHeader4_1
        '
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Bottom"
        Me.lblColumnHeader4_1.Appearance = Appearance121
        Me.lblColumnHeader4_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader4_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader4_1.JustifyFull = True
        Me.lblColumnHeader4_1.JustifyPaddingLeft = 1
        Me.lblColumnHeader4_1.JustifyPaddingRight = 1
        Me.lblColumnHeader4_1.Location = New System.Drawing.Point(413, 974)
        Me.lblColumnHeader4_1.Name = "lblColumnHeader4_1"
        Me.lblColumnHeader4_1.Size = New System.Drawing.Size(47, 15)
        Me.lblColumnHeader4_1.TabIndex = 2633
        Me.lblColumnHeader4_1.Text = "従業者数"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleLine
        Me.JalnorexLine64.Location = New System.Drawing.Point(466, 1306)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine64.TabIndex = 2643
        Me.JalnorexLine64.TabStop = False
        '
        'lblColumnHeader4_2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblColumnHeader4_2.Appearance = Appearance23
        Me.lblColumnHeader4_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader4_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader4_2.JustifyFull = True
        Me.lblColumnHeader4_2.JustifyPaddingLeft = 1
        Me.lblColumnHeader4_2.JustifyPaddingRight = 1
        Me.lblColumnHeader4_2.Location = New System.Drawing.Point(413, 991)
        Me.lblColumnHeader4_2.Name = "lblColumnHeader4_2"
        Me.lblColumnHeader4_2.Size = New System.Drawing.Size(47, 15)
        Me.lblColumnHeader4_2.TabIndex = 2634
        Me.lblColumnHeader4_2.Text = "又は補正"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ThickLine
        Me.JalnorexLine68.Location = New System.Drawing.Point(407, 965)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 488)
        Me.JalnorexLine68.TabIndex = 2629
        Me.JalnorexLine68.TabStop = False
    End Sub

#End Region

End Class
