Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

    '''<summary>
    '''InitializeComponent の必要なメソッドです。
    '''このメソッドの内容をコード エディターを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtKoshasaiYochokinShunyuKin1
        '
        Me.txtKoshasaiYochokinShunyuKin1.Location = New System.Drawing.Point(355, 76)
        Me.txtKoshasaiYochokinShunyuKin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoshasaiYochokinShunyuKin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoshasaiYochokinShunyuKin1.Name = "txtKoshasaiYochokinShunyuKin1"
        Me.txtKoshasaiYochokinShunyuKin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoshasaiYochokinShunyuKin1.Size = New System.Drawing.Size(126, 18)
        Me.txtKoshasaiYochokinShunyuKin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoshasaiYochokinShunyuKin1.TabIndex = 0
        Me.txtKoshasaiYochokinShunyuKin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKoshasaiYochokinShunyuKin1.Value = Nothing
        '
        'txtShintakuShuekiShunyuUchi1
        '
        Me.txtShintakuShuekiShunyuUchi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShintakuShuekiShunyuUchi1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtShintakuShuekiShunyuUchi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiShunyuUchi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiShunyuUchi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShintakuShuekiShunyuUchi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShintakuShuekiShunyuUchi1.Location = New System.Drawing.Point(355, 181)
        Me.txtShintakuShuekiShunyuUchi1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShintakuShuekiShunyuUchi1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShintakuShuekiShunyuUchi1.Name = "txtShintakuShuekiShunyuUchi1"
        Me.txtShintakuShuekiShunyuUchi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShintakuShuekiShunyuUchi1.Size = New System.Drawing.Size(126, 18)
        Me.txtShintakuShuekiShunyuUchi1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiShunyuUchi1.TabIndex = 6
        Me.txtShintakuShuekiShunyuUchi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShintakuShuekiShunyuUchi1.Value = Nothing
        '
        'txtShintakuShuekiKazeiShotokuUchi1
        '
        Me.txtShintakuShuekiKazeiShotokuUchi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShintakuShuekiKazeiShotokuUchi1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtShintakuShuekiKazeiShotokuUchi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiKazeiShotokuUchi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiKazeiShotokuUchi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShintakuShuekiKazeiShotokuUchi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShintakuShuekiKazeiShotokuUchi1.Location = New System.Drawing.Point(522, 181)
        Me.txtShintakuShuekiKazeiShotokuUchi1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShintakuShuekiKazeiShotokuUchi1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShintakuShuekiKazeiShotokuUchi1.Name = "txtShintakuShuekiKazeiShotokuUchi1"
        Me.txtShintakuShuekiKazeiShotokuUchi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShintakuShuekiKazeiShotokuUchi1.Size = New System.Drawing.Size(126, 18)
        Me.txtShintakuShuekiKazeiShotokuUchi1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiKazeiShotokuUchi1.TabIndex = 7
        Me.txtShintakuShuekiKazeiShotokuUchi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShintakuShuekiKazeiShotokuUchi1.Value = Nothing
        '
        'txtShintakuShuekiKojoShotokuUchi1
        '
        Me.txtShintakuShuekiKojoShotokuUchi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShintakuShuekiKojoShotokuUchi1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtShintakuShuekiKojoShotokuUchi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiKojoShotokuUchi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiKojoShotokuUchi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShintakuShuekiKojoShotokuUchi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShintakuShuekiKojoShotokuUchi1.Location = New System.Drawing.Point(683, 181)
        Me.txtShintakuShuekiKojoShotokuUchi1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShintakuShuekiKojoShotokuUchi1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShintakuShuekiKojoShotokuUchi1.Name = "txtShintakuShuekiKojoShotokuUchi1"
        Me.txtShintakuShuekiKojoShotokuUchi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShintakuShuekiKojoShotokuUchi1.Size = New System.Drawing.Size(126, 18)
        Me.txtShintakuShuekiKojoShotokuUchi1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiKojoShotokuUchi1.TabIndex = 8
        Me.txtShintakuShuekiKojoShotokuUchi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShintakuShuekiKojoShotokuUchi1.Value = Nothing
        '
        'txtKoshasaiYochokinKojoShotokuZei1
        '
        Me.txtKoshasaiYochokinKojoShotokuZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoshasaiYochokinKojoShotokuZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoshasaiYochokinKojoShotokuZei1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtKoshasaiYochokinKojoShotokuZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoshasaiYochokinKojoShotokuZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoshasaiYochokinKojoShotokuZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoshasaiYochokinKojoShotokuZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKoshasaiYochokinKojoShotokuZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoshasaiYochokinKojoShotokuZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoshasaiYochokinKojoShotokuZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKoshasaiYochokinKojoShotokuZei1.Location = New System.Drawing.Point(683, 76)
        Me.txtKoshasaiYochokinKojoShotokuZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoshasaiYochokinKojoShotokuZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoshasaiYochokinKojoShotokuZei1.Name = "txtKoshasaiYochokinKojoShotokuZei1"
        Me.txtKoshasaiYochokinKojoShotokuZei1.ReadOnly = True
        Me.txtKoshasaiYochokinKojoShotokuZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoshasaiYochokinKojoShotokuZei1.Size = New System.Drawing.Size(126, 18)
        Me.txtKoshasaiYochokinKojoShotokuZei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoshasaiYochokinKojoShotokuZei1.TabIndex = 2
        Me.txtKoshasaiYochokinKojoShotokuZei1.TabStop = False
        Me.txtKoshasaiYochokinKojoShotokuZei1.Value = Nothing
        '
        'txtReikiHaitoShunyu1
        '
        Me.txtReikiHaitoShunyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtReikiHaitoShunyu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtReikiHaitoShunyu1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtReikiHaitoShunyu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtReikiHaitoShunyu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtReikiHaitoShunyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtReikiHaitoShunyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtReikiHaitoShunyu1.Location = New System.Drawing.Point(355, 136)
        Me.txtReikiHaitoShunyu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtReikiHaitoShunyu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtReikiHaitoShunyu1.Name = "txtReikiHaitoShunyu1"
        Me.txtReikiHaitoShunyu1.ReadOnly = True
        Me.txtReikiHaitoShunyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtReikiHaitoShunyu1.Size = New System.Drawing.Size(126, 18)
        Me.txtReikiHaitoShunyu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtReikiHaitoShunyu1.TabIndex = 3
        Me.txtReikiHaitoShunyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtReikiHaitoShunyu1.Value = Nothing
        '
        'txtReikiHaitoKazeiShotoku1
        '
        Me.txtReikiHaitoKazeiShotoku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtReikiHaitoKazeiShotoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtReikiHaitoKazeiShotoku1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtReikiHaitoKazeiShotoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtReikiHaitoKazeiShotoku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtReikiHaitoKazeiShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtReikiHaitoKazeiShotoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtReikiHaitoKazeiShotoku1.Location = New System.Drawing.Point(522, 136)
        Me.txtReikiHaitoKazeiShotoku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtReikiHaitoKazeiShotoku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtReikiHaitoKazeiShotoku1.Name = "txtReikiHaitoKazeiShotoku1"
        Me.txtReikiHaitoKazeiShotoku1.ReadOnly = True
        Me.txtReikiHaitoKazeiShotoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtReikiHaitoKazeiShotoku1.Size = New System.Drawing.Size(126, 18)
        Me.txtReikiHaitoKazeiShotoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtReikiHaitoKazeiShotoku1.TabIndex = 4
        Me.txtReikiHaitoKazeiShotoku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtReikiHaitoKazeiShotoku1.Value = Nothing
        '
        'txtReikiHaitoKojoShotoku1
        '
        Me.txtReikiHaitoKojoShotoku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtReikiHaitoKojoShotoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtReikiHaitoKojoShotoku1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtReikiHaitoKojoShotoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtReikiHaitoKojoShotoku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtReikiHaitoKojoShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtReikiHaitoKojoShotoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtReikiHaitoKojoShotoku1.Location = New System.Drawing.Point(683, 136)
        Me.txtReikiHaitoKojoShotoku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtReikiHaitoKojoShotoku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtReikiHaitoKojoShotoku1.Name = "txtReikiHaitoKojoShotoku1"
        Me.txtReikiHaitoKojoShotoku1.ReadOnly = True
        Me.txtReikiHaitoKojoShotoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtReikiHaitoKojoShotoku1.Size = New System.Drawing.Size(126, 18)
        Me.txtReikiHaitoKojoShotoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtReikiHaitoKojoShotoku1.TabIndex = 5
        Me.txtReikiHaitoKojoShotoku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtReikiHaitoKojoShotoku1.Value = Nothing
        '
        'txtShintakuShuekiShunyu1
        '
        Me.txtShintakuShuekiShunyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShintakuShuekiShunyu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShintakuShuekiShunyu1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtShintakuShuekiShunyu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiShunyu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiShunyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShintakuShuekiShunyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiShunyu1.Location = New System.Drawing.Point(355, 209)
        Me.txtShintakuShuekiShunyu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShintakuShuekiShunyu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShintakuShuekiShunyu1.Name = "txtShintakuShuekiShunyu1"
        Me.txtShintakuShuekiShunyu1.ReadOnly = True
        Me.txtShintakuShuekiShunyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShintakuShuekiShunyu1.Size = New System.Drawing.Size(126, 18)
        Me.txtShintakuShuekiShunyu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiShunyu1.TabIndex = 9
        Me.txtShintakuShuekiShunyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShintakuShuekiShunyu1.Value = Nothing
        '
        'txtShintakuShuekiKazeiShotoku1
        '
        Me.txtShintakuShuekiKazeiShotoku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShintakuShuekiKazeiShotoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShintakuShuekiKazeiShotoku1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtShintakuShuekiKazeiShotoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiKazeiShotoku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiKazeiShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShintakuShuekiKazeiShotoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiKazeiShotoku1.Location = New System.Drawing.Point(522, 209)
        Me.txtShintakuShuekiKazeiShotoku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShintakuShuekiKazeiShotoku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShintakuShuekiKazeiShotoku1.Name = "txtShintakuShuekiKazeiShotoku1"
        Me.txtShintakuShuekiKazeiShotoku1.ReadOnly = True
        Me.txtShintakuShuekiKazeiShotoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShintakuShuekiKazeiShotoku1.Size = New System.Drawing.Size(126, 18)
        Me.txtShintakuShuekiKazeiShotoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiKazeiShotoku1.TabIndex = 10
        Me.txtShintakuShuekiKazeiShotoku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShintakuShuekiKazeiShotoku1.Value = Nothing
        '
        'txtShintakuShuekiKojoShotoku1
        '
        Me.txtShintakuShuekiKojoShotoku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShintakuShuekiKojoShotoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShintakuShuekiKojoShotoku1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtShintakuShuekiKojoShotoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiKojoShotoku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiKojoShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShintakuShuekiKojoShotoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShintakuShuekiKojoShotoku1.Location = New System.Drawing.Point(683, 209)
        Me.txtShintakuShuekiKojoShotoku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShintakuShuekiKojoShotoku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShintakuShuekiKojoShotoku1.Name = "txtShintakuShuekiKojoShotoku1"
        Me.txtShintakuShuekiKojoShotoku1.ReadOnly = True
        Me.txtShintakuShuekiKojoShotoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShintakuShuekiKojoShotoku1.Size = New System.Drawing.Size(126, 18)
        Me.txtShintakuShuekiKojoShotoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShintakuShuekiKojoShotoku1.TabIndex = 11
        Me.txtShintakuShuekiKojoShotoku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShintakuShuekiKojoShotoku1.Value = Nothing
        '
        'txtWaribikisaiShunyu1
        '
        Me.txtWaribikisaiShunyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtWaribikisaiShunyu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtWaribikisaiShunyu1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtWaribikisaiShunyu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtWaribikisaiShunyu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtWaribikisaiShunyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWaribikisaiShunyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtWaribikisaiShunyu1.Location = New System.Drawing.Point(355, 260)
        Me.txtWaribikisaiShunyu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtWaribikisaiShunyu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtWaribikisaiShunyu1.Name = "txtWaribikisaiShunyu1"
        Me.txtWaribikisaiShunyu1.ReadOnly = True
        Me.txtWaribikisaiShunyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtWaribikisaiShunyu1.Size = New System.Drawing.Size(126, 18)
        Me.txtWaribikisaiShunyu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtWaribikisaiShunyu1.TabIndex = 12
        Me.txtWaribikisaiShunyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtWaribikisaiShunyu1.Value = Nothing
        '
        'txtWaribikisaiKazeiShotoku1
        '
        Me.txtWaribikisaiKazeiShotoku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtWaribikisaiKazeiShotoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtWaribikisaiKazeiShotoku1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtWaribikisaiKazeiShotoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtWaribikisaiKazeiShotoku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtWaribikisaiKazeiShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWaribikisaiKazeiShotoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtWaribikisaiKazeiShotoku1.Location = New System.Drawing.Point(522, 260)
        Me.txtWaribikisaiKazeiShotoku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtWaribikisaiKazeiShotoku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtWaribikisaiKazeiShotoku1.Name = "txtWaribikisaiKazeiShotoku1"
        Me.txtWaribikisaiKazeiShotoku1.ReadOnly = True
        Me.txtWaribikisaiKazeiShotoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtWaribikisaiKazeiShotoku1.Size = New System.Drawing.Size(126, 18)
        Me.txtWaribikisaiKazeiShotoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtWaribikisaiKazeiShotoku1.TabIndex = 13
        Me.txtWaribikisaiKazeiShotoku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtWaribikisaiKazeiShotoku1.Value = Nothing
        '
        'txtWaribikisaiKojoShotoku1
        '
        Me.txtWaribikisaiKojoShotoku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtWaribikisaiKojoShotoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtWaribikisaiKojoShotoku1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtWaribikisaiKojoShotoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtWaribikisaiKojoShotoku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtWaribikisaiKojoShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWaribikisaiKojoShotoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtWaribikisaiKojoShotoku1.Location = New System.Drawing.Point(683, 260)
        Me.txtWaribikisaiKojoShotoku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtWaribikisaiKojoShotoku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtWaribikisaiKojoShotoku1.Name = "txtWaribikisaiKojoShotoku1"
        Me.txtWaribikisaiKojoShotoku1.ReadOnly = True
        Me.txtWaribikisaiKojoShotoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtWaribikisaiKojoShotoku1.Size = New System.Drawing.Size(126, 18)
        Me.txtWaribikisaiKojoShotoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtWaribikisaiKojoShotoku1.TabIndex = 14
        Me.txtWaribikisaiKojoShotoku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtWaribikisaiKojoShotoku1.Value = Nothing
        '
        'txtOtherShunyu1
        '
        Me.txtOtherShunyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShunyu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShunyu1.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtOtherShunyu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShunyu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShunyu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShunyu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherShunyu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShunyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShunyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
    End Sub

End Class
