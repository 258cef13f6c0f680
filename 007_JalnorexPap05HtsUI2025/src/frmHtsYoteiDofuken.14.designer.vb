Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'txtKintoMotoKingaku
        '
        Me.txtKintoMotoKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoMotoKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoMotoKingaku.Name = "txtKintoMotoKingaku"
        Me.txtKintoMotoKingaku.ReadOnly = True
        Me.txtKintoMotoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoMotoKingaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKintoMotoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoMotoKingaku.TabIndex = 78
        Me.txtKintoMotoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKintoMotoKingaku.Value = Nothing
        '
        'txtKazeiGaku36
        '
        Me.txtKazeiGaku36.BackColor = System.Drawing.Color.White
        Me.txtKazeiGaku36.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiGaku36.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtKazeiGaku36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiGaku36.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKazeiGaku36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiGaku36.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku36.Location = New System.Drawing.Point(188, 894)
        Me.txtKazeiGaku36.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiGaku36.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiGaku36.Name = "txtKazeiGaku36"
        Me.txtKazeiGaku36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiGaku36.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiGaku36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku36.TabIndex = 50
        Me.txtKazeiGaku36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiGaku36.Value = Nothing
        '
        'txtKazeiGaku35
        '
        Me.txtKazeiGaku35.BackColor = System.Drawing.Color.White
        Me.txtKazeiGaku35.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiGaku35.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtKazeiGaku35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiGaku35.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKazeiGaku35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiGaku35.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku35.Location = New System.Drawing.Point(188, 866)
        Me.txtKazeiGaku35.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiGaku35.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiGaku35.Name = "txtKazeiGaku35"
        Me.txtKazeiGaku35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiGaku35.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiGaku35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku35.TabIndex = 49
        Me.txtKazeiGaku35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiGaku35.Value = Nothing
        '
        'txtKazeiGaku34
        '
        Me.txtKazeiGaku34.BackColor = System.Drawing.Color.White
        Me.txtKazeiGaku34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiGaku34.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtKazeiGaku34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiGaku34.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKazeiGaku34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiGaku34.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku34.Location = New System.Drawing.Point(188, 838)
        Me.txtKazeiGaku34.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiGaku34.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiGaku34.Name = "txtKazeiGaku34"
        Me.txtKazeiGaku34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiGaku34.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiGaku34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku34.TabIndex = 46
        Me.txtKazeiGaku34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiGaku34.Value = Nothing
        '
        'txtKazeiGaku33
        '
        Me.txtKazeiGaku33.BackColor = System.Drawing.Color.White
        Me.txtKazeiGaku33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiGaku33.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtKazeiGaku33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiGaku33.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKazeiGaku33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiGaku33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku33.Location = New System.Drawing.Point(188, 810)
        Me.txtKazeiGaku33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiGaku33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiGaku33.Name = "txtKazeiGaku33"
        Me.txtKazeiGaku33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiGaku33.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiGaku33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku33.TabIndex = 45
        Me.txtKazeiGaku33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiGaku33.Value = Nothing
        '
        'txtKazeiGaku32
        '
        Me.txtKazeiGaku32.BackColor = System.Drawing.Color.White
        Me.txtKazeiGaku32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiGaku32.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtKazeiGaku32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiGaku32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKazeiGaku32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiGaku32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku32.Location = New System.Drawing.Point(188, 782)
        Me.txtKazeiGaku32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiGaku32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiGaku32.Name = "txtKazeiGaku32"
        Me.txtKazeiGaku32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiGaku32.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiGaku32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku32.TabIndex = 42
        Me.txtKazeiGaku32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiGaku32.Value = Nothing
        '
        'txtKazeiGaku31
        '
        Me.txtKazeiGaku31.BackColor = System.Drawing.Color.White
        Me.txtKazeiGaku31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiGaku31.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtKazeiGaku31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiGaku31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKazeiGaku31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiGaku31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku31.Location = New System.Drawing.Point(188, 754)
        Me.txtKazeiGaku31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiGaku31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiGaku31.Name = "txtKazeiGaku31"
        Me.txtKazeiGaku31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiGaku31.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiGaku31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku31.TabIndex = 41
        Me.txtKazeiGaku31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiGaku31.Value = Nothing
        '
        'txtShotokuKingakuKazeihyoujun
        '
        Me.txtShotokuKingakuKazeihyoujun.BackColor = System.Drawing.Color.White
        Me.txtShotokuKingakuKazeihyoujun.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKingakuKazeihyoujun.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtShotokuKingakuKazeihyoujun.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKingakuKazeihyoujun.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShotokuKingakuKazeihyoujun.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingakuKazeihyoujun.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingakuKazeihyoujun.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKingakuKazeihyoujun.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingakuKazeihyoujun.Location = New System.Drawing.Point(188, 724)
        Me.txtShotokuKingakuKazeihyoujun.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKingakuKazeihyoujun.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKingakuKazeihyoujun.Name = "txtShotokuKingakuKazeihyoujun"
        Me.txtShotokuKingakuKazeihyoujun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKingakuKazeihyoujun.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuKingakuKazeihyoujun.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingakuKazeihyoujun.TabIndex = 39
        Me.txtShotokuKingakuKazeihyoujun.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotokuKingakuKazeihyoujun.Value = Nothing
        '
        'txtKazeiGaku25
        '
        Me.txtKazeiGaku25.BackColor = System.Drawing.Color.White
        Me.txtKazeiGaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiGaku25.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtKazeiGaku25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiGaku25.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKazeiGaku25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiGaku25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiGaku25.Location = New System.Drawing.Point(188, 696)
        Me.txtKazeiGaku25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiGaku25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiGaku25.Name = "txtKazeiGaku25"
        Me.txtKazeiGaku25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiGaku25.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiGaku25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiGaku25.TabIndex = 38
        Me.txtKazeiGaku25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiGaku25.Value = Nothing
        '
        'txtZenJigyoZeiMonth
        '
        Me.txtZenJigyoZeiMonth.BackColor = System.Drawing.Color.White
        Me.txtZenJigyoZeiMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoZeiMonth.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtZenJigyoZeiMonth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenJigyoZeiMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZenJigyoZeiMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtZenJigyoZeiMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoZeiMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoZeiMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtZenJigyoZeiMonth.Location = New System.Drawing.Point(460, 332)
        Me.txtZenJigyoZeiMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtZenJigyoZeiMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoZeiMonth.Name = "txtZenJigyoZeiMonth"
        Me.txtZenJigyoZeiMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyoZeiMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtZenJigyoZeiMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoZeiMonth.TabIndex = 22
        Me.txtZenJigyoZeiMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenJigyoZeiMonth.Value = Nothing
        '
        'txtJigyoZeiShunyuMonth
        '
        Me.txtJigyoZeiShunyuMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeiShunyuMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiShunyuMonth.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtJigyoZeiShunyuMonth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoZeiShunyuMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyoZeiShunyuMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtJigyoZeiShunyuMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiShunyuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoZeiShunyuMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtJigyoZeiShunyuMonth.Location = New System.Drawing.Point(316, 472)
        Me.txtJigyoZeiShunyuMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJigyoZeiShunyuMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiShunyuMonth.Name = "txtJigyoZeiShunyuMonth"
        Me.txtJigyoZeiShunyuMonth.ReadOnly = True
        Me.txtJigyoZeiShunyuMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoZeiShunyuMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtJigyoZeiShunyuMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiShunyuMonth.TabIndex = 30
        Me.txtJigyoZeiShunyuMonth.TabStop = False
        Me.txtJigyoZeiShunyuMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoZeiShunyuMonth.Value = Nothing
        '
        'txtJigyoZeiShihonMonth
        '
        Me.txtJigyoZeiShihonMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeiShihonMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiShihonMonth.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtJigyoZeiShihonMonth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoZeiShihonMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyoZeiShihonMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtJigyoZeiShihonMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiShihonMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoZeiShihonMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtJigyoZeiShihonMonth.Location = New System.Drawing.Point(316, 444)
        Me.txtJigyoZeiShihonMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJigyoZeiShihonMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiShihonMonth.Name = "txtJigyoZeiShihonMonth"
        Me.txtJigyoZeiShihonMonth.ReadOnly = True
        Me.txtJigyoZeiShihonMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoZeiShihonMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtJigyoZeiShihonMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiShihonMonth.TabIndex = 28
        Me.txtJigyoZeiShihonMonth.TabStop = False
        Me.txtJigyoZeiShihonMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoZeiShihonMonth.Value = Nothing
        '
        'txtJigyoZeiFukakachiMonth
        '
        Me.txtJigyoZeiFukakachiMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeiFukakachiMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiFukakachiMonth.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtJigyoZeiFukakachiMonth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoZeiFukakachiMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyoZeiFukakachiMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtJigyoZeiFukakachiMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiFukakachiMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoZeiFukakachiMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtJigyoZeiFukakachiMonth.Location = New System.Drawing.Point(316, 416)
        Me.txtJigyoZeiFukakachiMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJigyoZeiFukakachiMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiFukakachiMonth.Name = "txtJigyoZeiFukakachiMonth"
        Me.txtJigyoZeiFukakachiMonth.ReadOnly = True
        Me.txtJigyoZeiFukakachiMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoZeiFukakachiMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtJigyoZeiFukakachiMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiFukakachiMonth.TabIndex = 26
        Me.txtJigyoZeiFukakachiMonth.TabStop = False
        Me.txtJigyoZeiFukakachiMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoZeiFukakachiMonth.Value = Nothing
        '
        'txtJigyoZeiShotokuMonth
        '
        Me.txtJigyoZeiShotokuMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeiShotokuMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiShotokuMonth.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txtJigyoZeiShotokuMonth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoZeiShotokuMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyoZeiShotokuMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtJigyoZeiShotokuMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiShotokuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoZeiShotokuMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtJigyoZeiShotokuMonth.Location = New System.Drawing.Point(316, 390)
        Me.txtJigyoZeiShotokuMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJigyoZeiShotokuMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeiShotokuMonth.Name = "txtJigyoZeiShotokuMonth"
        Me.txtJigyoZeiShotokuMonth.ReadOnly = True
        Me.txtJigyoZeiShotokuMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoZeiShotokuMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtJigyoZeiShotokuMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeiShotokuMonth.TabIndex = 24
        Me.txtJigyoZeiShotokuMonth.TabStop = False
        Me.txtJigyoZeiShotokuMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoZeiShotokuMonth.Value = Nothing
        '
        'txt02Bunbo
        '
        Me.txt02Bunbo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt02Bunbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt02Bunbo.ClearAction = GrapeCity.Win.Input.ClearAction.EditAndValue
        Me.txt02Bunbo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt02Bunbo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt02Bunbo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txt02Bunbo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt02Bunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02Bunbo.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txt02Bunbo.Location = New System.Drawing.Point(652, 446)
        Me.txt02Bunbo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt02Bunbo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt02Bunbo.Name = "txt02Bunbo"
        Me.txt02Bunbo.ReadOnly = True
        Me.txt02Bunbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub

End Class
