Partial Public Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06x05x03))
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtKigyoNenkinKobetsuHaraiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKigyoNenkinKobetsuHaraiGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKigyoNenkinKobetsuHaraiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKigyoNenkinKobetsuHaraiGaku.TabIndex = 18
        Me.txtKigyoNenkinKobetsuHaraiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKigyoNenkinKobetsuHaraiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKigyoNenkinKobetsuHaraiGaku.Value = Nothing
        '
        'NoteLabel1
        '
        Appearance136.TextHAlignAsString = "Right"
        Appearance136.TextVAlignAsString = "Middle"
        Me.NoteLabel1.Appearance = Appearance136
        Me.NoteLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NoteLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoteLabel1.Location = New System.Drawing.Point(631, 576)
        Me.NoteLabel1.Name = "NoteLabel1"
        Me.NoteLabel1.Size = New System.Drawing.Size(16, 16)
        Me.NoteLabel1.TabIndex = 986
        Me.NoteLabel1.Text = "円"
        '
        'txtKyuyoSubTotal
        '
        Me.txtKyuyoSubTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoSubTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoSubTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        Me.txtKyuyoSubTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoSubTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoSubTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoSubTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKyuyoSubTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoSubTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSubTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKyuyoSubTotal.Location = New System.Drawing.Point(500, 592)
        Me.txtKyuyoSubTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoSubTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoSubTotal.Name = "txtKyuyoSubTotal"
        Me.txtKyuyoSubTotal.ReadOnly = True
        Me.txtKyuyoSubTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoSubTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtKyuyoSubTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoSubTotal.TabIndex = 959
        Me.txtKyuyoSubTotal.TabStop = False
        Me.txtKyuyoSubTotal.Value = Nothing
        '
        'NoteLabel3
        '
        Appearance137.TextHAlignAsString = "Right"
        Appearance137.TextVAlignAsString = "Middle"
        Me.NoteLabel3.Appearance = Appearance137
        Me.NoteLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NoteLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoteLabel3.Location = New System.Drawing.Point(670, 1030)
        Me.NoteLabel3.Name = "NoteLabel3"
        Me.NoteLabel3.Size = New System.Drawing.Size(136, 16)
        Me.NoteLabel3.TabIndex = 987
        Me.NoteLabel3.Text = "円"
        '
        'txtHaraiTotal
        '
        Me.txtHaraiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHaraiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHaraiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        Me.txtHaraiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHaraiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHaraiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHaraiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHaraiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtHaraiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaraiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHaraiTotal.Location = New System.Drawing.Point(662, 1047)
        Me.txtHaraiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHaraiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHaraiTotal.Name = "txtHaraiTotal"
        Me.txtHaraiTotal.ReadOnly = True
        Me.txtHaraiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHaraiTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtHaraiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtHaraiTotal.TabIndex = 951
        Me.txtHaraiTotal.TabStop = False
        Me.txtHaraiTotal.Value = Nothing
        '
        'NoteLabel4
        '
        Appearance138.TextHAlignAsString = "Right"
        Appearance138.TextVAlignAsString = "Middle"
        Me.NoteLabel4.Appearance = Appearance138
        Me.NoteLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NoteLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoteLabel4.Location = New System.Drawing.Point(670, 1180)
        Me.NoteLabel4.Name = "NoteLabel4"
        Me.NoteLabel4.Size = New System.Drawing.Size(136, 16)
        Me.NoteLabel4.TabIndex = 988
        Me.NoteLabel4.Text = "円"
        '
        'txtSashihikiTotal
        '
        Me.txtSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        Me.txtSashihikiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTotal.Location = New System.Drawing.Point(662, 1197)
        Me.txtSashihikiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTotal.Name = "txtSashihikiTotal"
        Me.txtSashihikiTotal.ReadOnly = True
        Me.txtSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTotal.TabIndex = 952
        Me.txtSashihikiTotal.TabStop = False
        Me.txtSashihikiTotal.Value = Nothing
        '
        'NoteLabel2
        '
        Appearance139.TextHAlignAsString = "Right"
        Appearance139.TextVAlignAsString = "Middle"
        Me.NoteLabel2.Appearance = Appearance139
        Me.NoteLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NoteLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoteLabel2.Location = New System.Drawing.Point(258, 1180)
        Me.NoteLabel2.Name = "NoteLabel2"
        Me.NoteLabel2.Size = New System.Drawing.Size(136, 16)
        Me.NoteLabel2.TabIndex = 989
        Me.NoteLabel2.Text = "円"
        '
        'txtKakekinTotal
        '
        Me.txtKakekinTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKakekinTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakekinTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        Me.txtKakekinTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKakekinTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKakekinTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKakekinTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakekinTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKakekinTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakekinTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakekinTotal.Location = New System.Drawing.Point(250, 1197)
        Me.txtKakekinTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakekinTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakekinTotal.Name = "txtKakekinTotal"
        Me.txtKakekinTotal.ReadOnly = True
        Me.txtKakekinTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakekinTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtKakekinTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKakekinTotal.TabIndex = 953
        Me.txtKakekinTotal.TabStop = False
        Me.txtKakekinTotal.Value = Nothing
        '
        'NoteLabel5
        '
        Appearance140.TextHAlignAsString = "Right"
        Appearance140.TextVAlignAsString = "Middle"
        Me.NoteLabel5.Appearance = Appearance140
        Me.NoteLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NoteLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoteLabel5.Location = New System.Drawing.Point(258, 1330)
        Me.NoteLabel5.Name = "NoteLabel5"
        Me.NoteLabel5.Size = New System.Drawing.Size(136, 16)
        Me.NoteLabel5.TabIndex = 990
        Me.NoteLabel5.Text = "円"
        '
        'NoteLabel6
        '
        Appearance141.TextHAlignAsString = "Right"
        Appearance141.TextVAlignAsString = "Middle"
        Me.NoteLabel6.Appearance = Appearance141
        Me.NoteLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NoteLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoteLabel6.Location = New System.Drawing.Point(670, 1330)
        Me.NoteLabel6.Name = "NoteLabel6"
        Me.NoteLabel6.Size = New System.Drawing.Size(136, 16)
        Me.NoteLabel6.TabIndex = 991
        Me.NoteLabel6.Text = "円"
        '
        'NoteLabel7
        '
        Appearance142.TextHAlignAsString = "Right"
        Appearance142.TextVAlignAsString = "Middle"
        Me.NoteLabel7.Appearance = Appearance142
        Me.NoteLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NoteLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoteLabel7.Location = New System.Drawing.Point(258, 1478)
        Me.NoteLabel7.Name = "NoteLabel7"
        Me.NoteLabel7.Size = New System.Drawing.Size(136, 16)
        Me.NoteLabel7.TabIndex = 992
        Me.NoteLabel7.Text = "円"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine50.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 1470)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(400, 2)
        Me.JalnorexLine50.TabIndex = 916
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine52.Location = New System.Drawing.Point(-3, 1421)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(399, 49)
        Me.JalnorexLine52.TabIndex = 993
        Me.JalnorexLine52.TabStop = False
        '
        'txtRodoHakenmotoShiharaiTotal
        '
        Me.txtRodoHakenmotoShiharaiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoHakenmotoShiharaiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoHakenmotoShiharaiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        Me.txtRodoHakenmotoShiharaiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRodoHakenmotoShiharaiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoHakenmotoShiharaiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRodoHakenmotoShiharaiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoHakenmotoShiharaiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoHakenmotoShiharaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoHakenmotoShiharaiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoHakenmotoShiharaiTotal.Location = New System.Drawing.Point(250, 1347)
        Me.txtRodoHakenmotoShiharaiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoHakenmotoShiharaiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoHakenmotoShiharaiTotal.Name = "txtRodoHakenmotoShiharaiTotal"
        Me.txtRodoHakenmotoShiharaiTotal.ReadOnly = True
        Me.txtRodoHakenmotoShiharaiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRodoHakenmotoShiharaiTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtRodoHakenmotoShiharaiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoHakenmotoShiharaiTotal.TabIndex = 954
        Me.txtRodoHakenmotoShiharaiTotal.TabStop = False
        Me.txtRodoHakenmotoShiharaiTotal.Value = Nothing
        '
        'txtRodoshaShiharaiTotal
        '
        Me.txtRodoshaShiharaiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaShiharaiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoshaShiharaiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        Me.txtRodoshaShiharaiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRodoshaShiharaiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaShiharaiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRodoshaShiharaiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaShiharaiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaShiharaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoshaShiharaiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaShiharaiTotal.Location = New System.Drawing.Point(662, 1347)
        Me.txtRodoshaShiharaiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoshaShiharaiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoshaShiharaiTotal.Name = "txtRodoshaShiharaiTotal"
        Me.txtRodoshaShiharaiTotal.ReadOnly = True
        Me.txtRodoshaShiharaiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRodoshaShiharaiTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtRodoshaShiharaiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaShiharaiTotal.TabIndex = 948
        Me.txtRodoshaShiharaiTotal.TabStop = False
        Me.txtRodoshaShiharaiTotal.Value = Nothing
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine45.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 1420)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine45.TabIndex = 909
        Me.JalnorexLine45.TabStop = False
        '
        'txtHoshuKyuyoTotal
        '
        Me.txtHoshuKyuyoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshuKyuyoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHoshuKyuyoTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        Me.txtHoshuKyuyoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHoshuKyuyoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshuKyuyoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHoshuKyuyoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHoshuKyuyoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshuKyuyoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHoshuKyuyoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHoshuKyuyoTotal.Location = New System.Drawing.Point(250, 1495)
        Me.txtHoshuKyuyoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHoshuKyuyoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHoshuKyuyoTotal.Name = "txtHoshuKyuyoTotal"
        Me.txtHoshuKyuyoTotal.ReadOnly = True
        Me.txtHoshuKyuyoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHoshuKyuyoTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtHoshuKyuyoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshuKyuyoTotal.TabIndex = 956
        Me.txtHoshuKyuyoTotal.TabStop = False
        Me.txtHoshuKyuyoTotal.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 820)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine26.TabIndex = 815
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 720)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine24.TabIndex = 813
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 920)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine29.TabIndex = 826
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 870)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine28.TabIndex = 825
        Me.JalnorexLine28.TabStop = False
        '
        'dgdYakuinShiyoninKyuyo
        '
        Me.dgdYakuinShiyoninKyuyo.ColumnHeaders.Highlight = False
        Me.dgdYakuinShiyoninKyuyo.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.dgdYakuinShiyoninKyuyo.Data = CType(resources.GetObject("dgdYakuinShiyoninKyuyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdYakuinShiyoninKyuyo.EditType = GrapeCity.Win.ElTabelle.EditType.AdvancedClear
        Me.dgdYakuinShiyoninKyuyo.ExitOnArrows = True
        Me.dgdYakuinShiyoninKyuyo.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.Standard
        Me.dgdYakuinShiyoninKyuyo.KeepHighlighted = False
        Me.dgdYakuinShiyoninKyuyo.Location = New System.Drawing.Point(0, 0)
        Me.dgdYakuinShiyoninKyuyo.MaxMRows = dgdMaxRows
        Me.dgdYakuinShiyoninKyuyo.Name = "dgdYakuinShiyoninKyuyo"
        Me.dgdYakuinShiyoninKyuyo.RowFooters.MaxMFooters = dgdMaxRows
        Me.dgdYakuinShiyoninKyuyo.RowHeaders.Highlight = False
        Me.dgdYakuinShiyoninKyuyo.RowHeaders.MaxMHeaders = dgdMaxRows
        Me.dgdYakuinShiyoninKyuyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdYakuinShiyoninKyuyo.Size = New System.Drawing.Size(809, 474)
        Me.dgdYakuinShiyoninKyuyo.TabIndex = 1
        Me.dgdYakuinShiyoninKyuyo.Text = "JalnorexMultiRowSheet1"
        Me.dgdYakuinShiyoninKyuyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(496, 470)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine7.TabIndex = 622
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(20, 1070)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(790, 1)
        Me.JalnorexLine32.TabIndex = 831
        Me.JalnorexLine32.TabStop = False
        '
        'lblKigyoNenkinKakoSaimuHaraiGaku1
        '
        Appearance143.TextVAlignAsString = "Bottom"
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.Appearance = Appearance143
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.JustifyFull = True
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.JustifyPaddingRight = 5
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.Location = New System.Drawing.Point(397, 971)
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.Name = "lblKigyoNenkinKakoSaimuHaraiGaku1"
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.Size = New System.Drawing.Size(238, 22)
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.TabIndex = 886
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1.Text = "適格年金返還金額のうち企業型年金の過去"
        '
        'lblKigyoNenkinKakoSaimuHaraiGakuNo
        '
        Appearance144.TextHAlignAsString = "Center"
        Appearance144.TextVAlignAsString = "Middle"
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.Appearance = Appearance144
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.JustifyFull = True
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.Location = New System.Drawing.Point(636, 971)
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.Name = "lblKigyoNenkinKakoSaimuHaraiGakuNo"
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.TabIndex = 869
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo.Text = "１７"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(635, 670)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 350)
        Me.JalnorexLine37.TabIndex = 840
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(659, 670)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 400)
        Me.JalnorexLine38.TabIndex = 841
        Me.JalnorexLine38.TabStop = False
        '
        'txtKigyoNenkinKakoSaimuHaraiGaku
        '
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
