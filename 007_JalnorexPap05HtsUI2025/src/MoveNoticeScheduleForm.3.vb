Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.UI


Partial Public Class frmHtsY06x04x03
    Inherits Global.Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase




    '''<summary>
    '''InitializeComponent 必要なメソッドです。このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtSpecialShuOverCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialShuOverCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialShuOverCalcUp.Name = "txtSpecialShuOverCalcUp"
        Me.txtSpecialShuOverCalcUp.ReadOnly = True
        Me.txtSpecialShuOverCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShuOverCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialShuOverCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverCalcUp.TabIndex = 20
        Me.txtSpecialShuOverCalcUp.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpecialShuOverCalcUp.Value = Nothing
        '
        'txtOtherSpecialUnderNengaku
        '
        Me.txtOtherSpecialUnderNengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialUnderNengaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderNengaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherSpecialUnderNengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderNengaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderNengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderNengaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderNengaku.Location = New System.Drawing.Point(142, 911)
        Me.txtOtherSpecialUnderNengaku.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtOtherSpecialUnderNengaku.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtOtherSpecialUnderNengaku.Name = "txtOtherSpecialUnderNengaku"
        Me.txtOtherSpecialUnderNengaku.ReadOnly = True
        Me.txtOtherSpecialUnderNengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherSpecialUnderNengaku.Size = New System.Drawing.Size(86, 24)
        Me.txtOtherSpecialUnderNengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderNengaku.TabIndex = 52
        Me.txtOtherSpecialUnderNengaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOtherSpecialUnderNengaku.Value = Nothing
        '
        'txtOtherSpecialOverNengaku
        '
        Me.txtOtherSpecialOverNengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialOverNengaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverNengaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherSpecialOverNengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverNengaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverNengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverNengaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverNengaku.Location = New System.Drawing.Point(142, 823)
        Me.txtOtherSpecialOverNengaku.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtOtherSpecialOverNengaku.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtOtherSpecialOverNengaku.Name = "txtOtherSpecialOverNengaku"
        Me.txtOtherSpecialOverNengaku.ReadOnly = True
        Me.txtOtherSpecialOverNengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherSpecialOverNengaku.Size = New System.Drawing.Size(86, 24)
        Me.txtOtherSpecialOverNengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverNengaku.TabIndex = 45
        Me.txtOtherSpecialOverNengaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOtherSpecialOverNengaku.Value = Nothing
        '
        'txtOtherDofukenNengaku
        '
        Me.txtOtherDofukenNengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherDofukenNengaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherDofukenNengaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherDofukenNengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtOtherDofukenNengaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherDofukenNengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherDofukenNengaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtOtherDofukenNengaku.Location = New System.Drawing.Point(142, 757)
        Me.txtOtherDofukenNengaku.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtOtherDofukenNengaku.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtOtherDofukenNengaku.Name = "txtOtherDofukenNengaku"
        Me.txtOtherDofukenNengaku.ReadOnly = True
        Me.txtOtherDofukenNengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherDofukenNengaku.Size = New System.Drawing.Size(86, 24)
        Me.txtOtherDofukenNengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherDofukenNengaku.TabIndex = 42
        Me.txtOtherDofukenNengaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOtherDofukenNengaku.Value = Nothing
        '
        'txtSpecialJuUnderNengaku
        '
        Me.txtSpecialJuUnderNengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuUnderNengaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderNengaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpecialJuUnderNengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderNengaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderNengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderNengaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderNengaku.Location = New System.Drawing.Point(142, 691)
        Me.txtSpecialJuUnderNengaku.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtSpecialJuUnderNengaku.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtSpecialJuUnderNengaku.Name = "txtSpecialJuUnderNengaku"
        Me.txtSpecialJuUnderNengaku.ReadOnly = True
        Me.txtSpecialJuUnderNengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialJuUnderNengaku.Size = New System.Drawing.Size(86, 24)
        Me.txtSpecialJuUnderNengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderNengaku.TabIndex = 35
        Me.txtSpecialJuUnderNengaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpecialJuUnderNengaku.Value = Nothing
        '
        'txtSpecialJuOverNengaku
        '
        Me.txtSpecialJuOverNengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuOverNengaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverNengaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpecialJuOverNengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverNengaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverNengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverNengaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverNengaku.Location = New System.Drawing.Point(142, 603)
        Me.txtSpecialJuOverNengaku.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtSpecialJuOverNengaku.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtSpecialJuOverNengaku.Name = "txtSpecialJuOverNengaku"
        Me.txtSpecialJuOverNengaku.ReadOnly = True
        Me.txtSpecialJuOverNengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialJuOverNengaku.Size = New System.Drawing.Size(86, 24)
        Me.txtSpecialJuOverNengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverNengaku.TabIndex = 28
        Me.txtSpecialJuOverNengaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpecialJuOverNengaku.Value = Nothing
        '
        'txtSpecialShuUnderNengaku
        '
        Me.txtSpecialShuUnderNengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuUnderNengaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuUnderNengaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpecialShuUnderNengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderNengaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderNengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuUnderNengaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderNengaku.Location = New System.Drawing.Point(142, 515)
        Me.txtSpecialShuUnderNengaku.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtSpecialShuUnderNengaku.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtSpecialShuUnderNengaku.Name = "txtSpecialShuUnderNengaku"
        Me.txtSpecialShuUnderNengaku.ReadOnly = True
        Me.txtSpecialShuUnderNengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShuUnderNengaku.Size = New System.Drawing.Size(86, 24)
        Me.txtSpecialShuUnderNengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderNengaku.TabIndex = 23
        Me.txtSpecialShuUnderNengaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpecialShuUnderNengaku.Value = Nothing
        '
        'txtSpecialShuOverNengaku
        '
        Me.txtSpecialShuOverNengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuOverNengaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuOverNengaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpecialShuOverNengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverNengaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverNengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuOverNengaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverNengaku.Location = New System.Drawing.Point(142, 427)
        Me.txtSpecialShuOverNengaku.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtSpecialShuOverNengaku.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtSpecialShuOverNengaku.Name = "txtSpecialShuOverNengaku"
        Me.txtSpecialShuOverNengaku.ReadOnly = True
        Me.txtSpecialShuOverNengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShuOverNengaku.Size = New System.Drawing.Size(86, 24)
        Me.txtSpecialShuOverNengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverNengaku.TabIndex = 18
        Me.txtSpecialShuOverNengaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpecialShuOverNengaku.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(400, 2)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(2, 1079)
        Me.JalnorexLine21.TabIndex = 3
        Me.JalnorexLine21.TabStop = False
        '
        'txtOldDate
        '
        Me.txtOldDate.ButtonWidth = 10
        Me.txtOldDate.Day = 0
        Me.txtOldDate.DefaultValue = New Date(CType(0, Long))
        Me.txtOldDate.Era = "令和"
        Me.txtOldDate.EraNumber = 5
        Me.txtOldDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtOldDate.EraSetting = True
        Me.txtOldDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldDate.Location = New System.Drawing.Point(53, 283)
        Me.txtOldDate.Month = 0
        Me.txtOldDate.Name = "txtOldDate"
        Me.txtOldDate.Size = New System.Drawing.Size(117, 23)
        Me.txtOldDate.TabIndex = 14
        Me.txtOldDate.Value = New Date(CType(0, Long))
        Me.txtOldDate.Year = 0
        '
        'txtHaishiDate
        '
        Me.txtHaishiDate.ButtonWidth = 10
        Me.txtHaishiDate.Day = 0
        Me.txtHaishiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtHaishiDate.Era = "令和"
        Me.txtHaishiDate.EraNumber = 5
        Me.txtHaishiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtHaishiDate.EraSetting = True
        Me.txtHaishiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaishiDate.Location = New System.Drawing.Point(53, 237)
        Me.txtHaishiDate.Month = 0
        Me.txtHaishiDate.Name = "txtHaishiDate"
        Me.txtHaishiDate.Size = New System.Drawing.Size(117, 23)
        Me.txtHaishiDate.TabIndex = 11
        Me.txtHaishiDate.Value = New Date(CType(0, Long))
        Me.txtHaishiDate.Year = 0
        '
        'txtSecchiDate
        '
        Me.txtSecchiDate.ButtonWidth = 10
        Me.txtSecchiDate.Day = 0
        Me.txtSecchiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtSecchiDate.Era = "令和"
        Me.txtSecchiDate.EraNumber = 5
        Me.txtSecchiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtSecchiDate.EraSetting = True
        Me.txtSecchiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSecchiDate.Location = New System.Drawing.Point(53, 184)
        Me.txtSecchiDate.Month = 0
        Me.txtSecchiDate.Name = "txtSecchiDate"
        Me.txtSecchiDate.Size = New System.Drawing.Size(117, 23)
        Me.txtSecchiDate.TabIndex = 8
        Me.txtSecchiDate.Value = New Date(CType(0, Long))
        Me.txtSecchiDate.Year = 0
        '
        'lblJuName
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblJuName.Appearance = appearance2
        Me.lblJuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJuName.JustifyFull = True
        Me.lblJuName.Location = New System.Drawing.Point(106, 5)
        Me.lblJuName.Name = "lblJuName"
        Me.lblJuName.Size = New System.Drawing.Size(56, 12)
        Me.lblJuName.TabIndex = 297
        Me.lblJuName.Text = "名称"
        '
        'txtBiko
        '
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko.HighlightText = True
        Me.txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtBiko.IsScaleChanging = False
        Me.txtBiko.Location = New System.Drawing.Point(51, 1019)
        Me.txtBiko.MaxLength = 40
        Me.txtBiko.MaxRow = 2
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko.Size = New System.Drawing.Size(328, 42)
        Me.txtBiko.TabIndex = 59
        Me.txtBiko.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtHaishiAddress
        '
        Me.txtHaishiAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaishiAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHaishiAddress.HighlightText = True
        Me.txtHaishiAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHaishiAddress.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtHaishiAddress.IsScaleChanging = False
        Me.txtHaishiAddress.Location = New System.Drawing.Point(266, 228)
        Me.txtHaishiAddress.MaxLength = 16
        Me.txtHaishiAddress.MaxRow = 2
        Me.txtHaishiAddress.Name = "txtHaishiAddress"
        Me.txtHaishiAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHaishiAddress.Size = New System.Drawing.Size(132, 42)
        Me.txtHaishiAddress.TabIndex = 13
        Me.txtHaishiAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtOldAddress
        '
        Me.txtOldAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOldAddress.HighlightText = True
        Me.txtOldAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOldAddress.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtOldAddress.IsScaleChanging = False
        Me.txtOldAddress.Location = New System.Drawing.Point(266, 283)
        Me.txtOldAddress.MaxLength = 16
        Me.txtOldAddress.MaxRow = 2
        Me.txtOldAddress.Name = "txtOldAddress"
        Me.txtOldAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtOldAddress.Size = New System.Drawing.Size(132, 42)
        Me.txtOldAddress.TabIndex = 17
        Me.txtOldAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtSecchiAddress
        '
        Me.txtSecchiAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSecchiAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecchiAddress.HighlightText = True
        Me.txtSecchiAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSecchiAddress.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtSecchiAddress.IsScaleChanging = False
        Me.txtSecchiAddress.Location = New System.Drawing.Point(266, 173)
        Me.txtSecchiAddress.MaxLength = 16
        Me.txtSecchiAddress.MaxRow = 2
        Me.txtSecchiAddress.Name = "txtSecchiAddress"
        Me.txtSecchiAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSecchiAddress.Size = New System.Drawing.Size(132, 42)
        Me.txtSecchiAddress.TabIndex = 10
        Me.txtSecchiAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtOldName
        '
        Me.txtOldName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOldName.HighlightText = True
        Me.txtOldName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOldName.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtOldName.IsScaleChanging = False
        Me.txtOldName.Location = New System.Drawing.Point(177, 283)
        Me.txtOldName.MaxLength = 10
        Me.txtOldName.MaxRow = 2
        Me.txtOldName.Name = "txtOldName"
        Me.txtOldName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtOldName.Size = New System.Drawing.Size(84, 42)
        Me.txtOldName.TabIndex = 16
        Me.txtOldName.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtHaishiName
        '
        Me.txtHaishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaishiName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHaishiName.HighlightText = True
        Me.txtHaishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHaishiName.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtHaishiName.IsScaleChanging = False
        Me.txtHaishiName.Location = New System.Drawing.Point(177, 228)
        Me.txtHaishiName.MaxLength = 10
        Me.txtHaishiName.MaxRow = 2
        Me.txtHaishiName.Name = "txtHaishiName"
        Me.txtHaishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHaishiName.Size = New System.Drawing.Size(84, 42)
        Me.txtHaishiName.TabIndex = 12
        Me.txtHaishiName.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtSecchiName
        '
        Me.txtSecchiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSecchiName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecchiName.HighlightText = True
        Me.txtSecchiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSecchiName.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtSecchiName.IsScaleChanging = False
        Me.txtSecchiName.Location = New System.Drawing.Point(177, 173)
        Me.txtSecchiName.MaxLength = 10
        Me.txtSecchiName.MaxRow = 2
        Me.txtSecchiName.Name = "txtSecchiName"
        Me.txtSecchiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSecchiName.Size = New System.Drawing.Size(84, 42)
        Me.txtSecchiName.TabIndex = 9
        Me.txtSecchiName.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtJuAddressSub
        '
        Me.txtJuAddressSub.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJuAddressSub.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJuAddressSub.HighlightText = True
        Me.txtJuAddressSub.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJuAddressSub.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtJuAddressSub.IsScaleChanging = False
        Me.txtJuAddressSub.Location = New System.Drawing.Point(312, 36)
        Me.txtJuAddressSub.MaxLength = 10
        Me.txtJuAddressSub.MaxRow = 3
        Me.txtJuAddressSub.Name = "txtJuAddressSub"
        Me.txtJuAddressSub.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtJuAddressSub.Size = New System.Drawing.Size(86, 54)
        Me.txtJuAddressSub.TabIndex = 7
        Me.txtJuAddressSub.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtKintowariGaku
        '
        Me.txtKintowariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKintowariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintowariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariGaku.Location = New System.Drawing.Point(300, 977)
        Me.txtKintowariGaku.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtKintowariGaku.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtKintowariGaku.Name = "txtKintowariGaku"
        Me.txtKintowariGaku.ReadOnly = True
        Me.txtKintowariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKintowariGaku.Size = New System.Drawing.Size(97, 24)
        Me.txtKintowariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariGaku.TabIndex = 0
        Me.txtKintowariGaku.TabStop = False
        Me.txtKintowariGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKintowariGaku.Value = Nothing
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine74.Location = New System.Drawing.Point(0, 746)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(400, 1)
        Me.JalnorexLine74.TabIndex = 241
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(0, 966)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(400, 1)
        Me.JalnorexLine77.TabIndex = 258
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(139, 349)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 617)
        Me.JalnorexLine35.TabIndex = 34
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(401, 1)
        Me.JalnorexLine34.TabIndex = 33
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
    End Sub

End Class
