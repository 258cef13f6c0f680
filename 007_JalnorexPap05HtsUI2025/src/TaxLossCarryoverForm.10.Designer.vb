Partial Class frmHtsB16x10
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtTokiSonkinSanyuGendogaku1
        '
        Me.txtTokiSonkinSanyuGendogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinSanyuGendogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku1.Location = New System.Drawing.Point(164, 144)
        Me.txtTokiSonkinSanyuGendogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinSanyuGendogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinSanyuGendogaku1.Name = "txtTokiSonkinSanyuGendogaku1"
        Me.txtTokiSonkinSanyuGendogaku1.ReadOnly = True
        Me.txtTokiSonkinSanyuGendogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtTokiSonkinSanyuGendogaku1.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinSanyuGendogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku1.TabIndex = 3
        Me.txtTokiSonkinSanyuGendogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiSonkinSanyuGendogaku1.Value = Nothing
        '
        'lblEn1_6
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblEn1_6.Appearance = Appearance50
        Me.lblEn1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1_6.Location = New System.Drawing.Point(803, 8)
        Me.lblEn1_6.Name = "lblEn1_6"
        Me.lblEn1_6.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1_6.TabIndex = 1615
        Me.lblEn1_6.Text = "円"
        '
        'txtKurinobeShohizegaku6
        '
        Me.txtKurinobeShohizegaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurinobeShohizegaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurinobeShohizegaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKurinobeShohizegaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKurinobeShohizegaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKurinobeShohizegaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurinobeShohizegaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku6.Location = New System.Drawing.Point(719, 24)
        Me.txtKurinobeShohizegaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurinobeShohizegaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurinobeShohizegaku6.Name = "txtKurinobeShohizegaku6"
        Me.txtKurinobeShohizegaku6.ReadOnly = True
        Me.txtKurinobeShohizegaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKurinobeShohizegaku6.Size = New System.Drawing.Size(104, 21)
        Me.txtKurinobeShohizegaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku6.TabIndex = 1614
        Me.txtKurinobeShohizegaku6.TabStop = False
        Me.txtKurinobeShohizegaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurinobeShohizegaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurinobeShohizegaku6.Value = Nothing
        '
        'lblEn1_5
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblEn1_5.Appearance = Appearance51
        Me.lblEn1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1_5.Location = New System.Drawing.Point(692, 8)
        Me.lblEn1_5.Name = "lblEn1_5"
        Me.lblEn1_5.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1_5.TabIndex = 1613
        Me.lblEn1_5.Text = "円"
        '
        'txtKurinobeShohizegaku5
        '
        Me.txtKurinobeShohizegaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurinobeShohizegaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKurinobeShohizegaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurinobeShohizegaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku5.Location = New System.Drawing.Point(608, 24)
        Me.txtKurinobeShohizegaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurinobeShohizegaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurinobeShohizegaku5.Name = "txtKurinobeShohizegaku5"
        Me.txtKurinobeShohizegaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKurinobeShohizegaku5.Size = New System.Drawing.Size(104, 21)
        Me.txtKurinobeShohizegaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku5.TabIndex = 44
        Me.txtKurinobeShohizegaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurinobeShohizegaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurinobeShohizegaku5.Value = Nothing
        '
        'lblEn1_4
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblEn1_4.Appearance = Appearance52
        Me.lblEn1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1_4.Location = New System.Drawing.Point(581, 8)
        Me.lblEn1_4.Name = "lblEn1_4"
        Me.lblEn1_4.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1_4.TabIndex = 1611
        Me.lblEn1_4.Text = "円"
        '
        'txtKurinobeShohizegaku4
        '
        Me.txtKurinobeShohizegaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurinobeShohizegaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKurinobeShohizegaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurinobeShohizegaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku4.Location = New System.Drawing.Point(497, 24)
        Me.txtKurinobeShohizegaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurinobeShohizegaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurinobeShohizegaku4.Name = "txtKurinobeShohizegaku4"
        Me.txtKurinobeShohizegaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKurinobeShohizegaku4.Size = New System.Drawing.Size(104, 21)
        Me.txtKurinobeShohizegaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku4.TabIndex = 33
        Me.txtKurinobeShohizegaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurinobeShohizegaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurinobeShohizegaku4.Value = Nothing
        '
        'txtKurinobeShohizegaku3
        '
        Me.txtKurinobeShohizegaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurinobeShohizegaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKurinobeShohizegaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurinobeShohizegaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku3.Location = New System.Drawing.Point(386, 24)
        Me.txtKurinobeShohizegaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurinobeShohizegaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurinobeShohizegaku3.Name = "txtKurinobeShohizegaku3"
        Me.txtKurinobeShohizegaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKurinobeShohizegaku3.Size = New System.Drawing.Size(104, 21)
        Me.txtKurinobeShohizegaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku3.TabIndex = 22
        Me.txtKurinobeShohizegaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurinobeShohizegaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurinobeShohizegaku3.Value = Nothing
        '
        'lblEn1_3
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblEn1_3.Appearance = Appearance53
        Me.lblEn1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1_3.Location = New System.Drawing.Point(470, 8)
        Me.lblEn1_3.Name = "lblEn1_3"
        Me.lblEn1_3.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1_3.TabIndex = 1609
        Me.lblEn1_3.Text = "円"
        '
        'txtKurinobeShohizegaku2
        '
        Me.txtKurinobeShohizegaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurinobeShohizegaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKurinobeShohizegaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurinobeShohizegaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku2.Location = New System.Drawing.Point(275, 24)
        Me.txtKurinobeShohizegaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurinobeShohizegaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurinobeShohizegaku2.Name = "txtKurinobeShohizegaku2"
        Me.txtKurinobeShohizegaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKurinobeShohizegaku2.Size = New System.Drawing.Size(104, 21)
        Me.txtKurinobeShohizegaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku2.TabIndex = 11
        Me.txtKurinobeShohizegaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurinobeShohizegaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurinobeShohizegaku2.Value = Nothing
        '
        'lblEn1_2
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblEn1_2.Appearance = Appearance54
        Me.lblEn1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1_2.Location = New System.Drawing.Point(359, 8)
        Me.lblEn1_2.Name = "lblEn1_2"
        Me.lblEn1_2.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1_2.TabIndex = 1607
        Me.lblEn1_2.Text = "円"
        '
        'txtKurinobeShohizegaku1
        '
        Me.txtKurinobeShohizegaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurinobeShohizegaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKurinobeShohizegaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurinobeShohizegaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurinobeShohizegaku1.Location = New System.Drawing.Point(164, 24)
        Me.txtKurinobeShohizegaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurinobeShohizegaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurinobeShohizegaku1.Name = "txtKurinobeShohizegaku1"
        Me.txtKurinobeShohizegaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.EditFieldIncrement, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKurinobeShohizegaku1.Size = New System.Drawing.Size(104, 21)
        Me.txtKurinobeShohizegaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurinobeShohizegaku1.TabIndex = 0
        Me.txtKurinobeShohizegaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurinobeShohizegaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurinobeShohizegaku1.Value = Nothing
        '
        'lblEn1_1
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblEn1_1.Appearance = Appearance55
        Me.lblEn1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1_1.Location = New System.Drawing.Point(252, 8)
        Me.lblEn1_1.Name = "lblEn1_1"
        Me.lblEn1_1.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1_1.TabIndex = 1605
        Me.lblEn1_1.Text = "円"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(145, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine9.TabIndex = 83
        Me.JalnorexLine9.TabStop = False
        '
        'txtJigyoNendoTo5
        '
        Me.txtJigyoNendoTo5.ButtonWidth = 10
        Me.txtJigyoNendoTo5.Day = 0
        Me.txtJigyoNendoTo5.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.Era = "令和"
        Me.txtJigyoNendoTo5.EraNumber = 5
        Me.txtJigyoNendoTo5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.EraSetting = True
        Me.txtJigyoNendoTo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoTo5.Location = New System.Drawing.Point(608, 80)
        Me.txtJigyoNendoTo5.Month = 0
        Me.txtJigyoNendoTo5.Name = "txtJigyoNendoTo5"
        Me.txtJigyoNendoTo5.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoTo5.TabIndex = 46
        Me.txtJigyoNendoTo5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.Year = 0
        '
        'txtJigyoNendoFrom5
        '
        Me.txtJigyoNendoFrom5.ButtonWidth = 10
        Me.txtJigyoNendoFrom5.Day = 0
        Me.txtJigyoNendoFrom5.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.Era = "令和"
        Me.txtJigyoNendoFrom5.EraNumber = 5
        Me.txtJigyoNendoFrom5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.EraSetting = True
        Me.txtJigyoNendoFrom5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoFrom5.Location = New System.Drawing.Point(608, 56)
        Me.txtJigyoNendoFrom5.Month = 0
        Me.txtJigyoNendoFrom5.Name = "txtJigyoNendoFrom5"
        Me.txtJigyoNendoFrom5.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoFrom5.TabIndex = 45
        Me.txtJigyoNendoFrom5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.Year = 0
        '
        'txtJigyoNendoTo4
        '
        Me.txtJigyoNendoTo4.ButtonWidth = 10
        Me.txtJigyoNendoTo4.Day = 0
        Me.txtJigyoNendoTo4.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Era = "令和"
        Me.txtJigyoNendoTo4.EraNumber = 5
        Me.txtJigyoNendoTo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.EraSetting = True
        Me.txtJigyoNendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoTo4.Location = New System.Drawing.Point(497, 80)
        Me.txtJigyoNendoTo4.Month = 0
        Me.txtJigyoNendoTo4.Name = "txtJigyoNendoTo4"
        Me.txtJigyoNendoTo4.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoTo4.TabIndex = 35
        Me.txtJigyoNendoTo4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Year = 0
        '
        'txtJigyoNendoFrom4
        '
        Me.txtJigyoNendoFrom4.ButtonWidth = 10
        Me.txtJigyoNendoFrom4.Day = 0
        Me.txtJigyoNendoFrom4.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.Era = "令和"
        Me.txtJigyoNendoFrom4.EraNumber = 5
        Me.txtJigyoNendoFrom4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.EraSetting = True
        Me.txtJigyoNendoFrom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoFrom4.Location = New System.Drawing.Point(497, 56)
        Me.txtJigyoNendoFrom4.Month = 0
        Me.txtJigyoNendoFrom4.Name = "txtJigyoNendoFrom4"
        Me.txtJigyoNendoFrom4.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoFrom4.TabIndex = 34
        Me.txtJigyoNendoFrom4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.Year = 0
        '
        'txtJigyoNendoTo3
        '
        Me.txtJigyoNendoTo3.ButtonWidth = 10
        Me.txtJigyoNendoTo3.Day = 0
        Me.txtJigyoNendoTo3.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Era = "令和"
        Me.txtJigyoNendoTo3.EraNumber = 5
        Me.txtJigyoNendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.EraSetting = True
        Me.txtJigyoNendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoTo3.Location = New System.Drawing.Point(386, 80)
        Me.txtJigyoNendoTo3.Month = 0
        Me.txtJigyoNendoTo3.Name = "txtJigyoNendoTo3"
        Me.txtJigyoNendoTo3.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoTo3.TabIndex = 24
        Me.txtJigyoNendoTo3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Year = 0
        '
        'txtJigyoNendoFrom3
        '
        Me.txtJigyoNendoFrom3.ButtonWidth = 10
        Me.txtJigyoNendoFrom3.Day = 0
        Me.txtJigyoNendoFrom3.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.Era = "令和"
        Me.txtJigyoNendoFrom3.EraNumber = 5
        Me.txtJigyoNendoFrom3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.EraSetting = True
        Me.txtJigyoNendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoFrom3.Location = New System.Drawing.Point(386, 56)
        Me.txtJigyoNendoFrom3.Month = 0
        Me.txtJigyoNendoFrom3.Name = "txtJigyoNendoFrom3"
        Me.txtJigyoNendoFrom3.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoFrom3.TabIndex = 23
        Me.txtJigyoNendoFrom3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.Year = 0
        '
        'txtJigyoNendoTo2
        '
        Me.txtJigyoNendoTo2.ButtonWidth = 10
        Me.txtJigyoNendoTo2.Day = 0
        Me.txtJigyoNendoTo2.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.Era = "令和"
        Me.txtJigyoNendoTo2.EraNumber = 5
        Me.txtJigyoNendoTo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.EraSetting = True
        Me.txtJigyoNendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoTo2.Location = New System.Drawing.Point(275, 80)
        Me.txtJigyoNendoTo2.Month = 0
        Me.txtJigyoNendoTo2.Name = "txtJigyoNendoTo2"
        Me.txtJigyoNendoTo2.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoTo2.TabIndex = 13
        Me.txtJigyoNendoTo2.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.Year = 0
        '
        'txtJigyoNendoFrom2
        '
        Me.txtJigyoNendoFrom2.ButtonWidth = 10
        Me.txtJigyoNendoFrom2.Day = 0
        Me.txtJigyoNendoFrom2.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom2.Era = "令和"
        Me.txtJigyoNendoFrom2.EraNumber = 5
        Me.txtJigyoNendoFrom2.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom2.EraSetting = True
        Me.txtJigyoNendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoFrom2.Location = New System.Drawing.Point(275, 56)
        Me.txtJigyoNendoFrom2.Month = 0
        Me.txtJigyoNendoFrom2.Name = "txtJigyoNendoFrom2"
        Me.txtJigyoNendoFrom2.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoFrom2.TabIndex = 12
        Me.txtJigyoNendoFrom2.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom2.Year = 0
        '
        'txtJigyoNendoTo1
        '
        Me.txtJigyoNendoTo1.ButtonWidth = 10
        Me.txtJigyoNendoTo1.Day = 0
        Me.txtJigyoNendoTo1.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.Era = "令和"
        Me.txtJigyoNendoTo1.EraNumber = 5
        Me.txtJigyoNendoTo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.EraSetting = True
        Me.txtJigyoNendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoTo1.Location = New System.Drawing.Point(164, 80)
        Me.txtJigyoNendoTo1.Month = 0
        Me.txtJigyoNendoTo1.Name = "txtJigyoNendoTo1"
        Me.txtJigyoNendoTo1.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoTo1.TabIndex = 2
        Me.txtJigyoNendoTo1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.Year = 0
        '
        'txtJigyoNendoFrom1
        '
        Me.txtJigyoNendoFrom1.ButtonWidth = 10
        Me.txtJigyoNendoFrom1.Day = 0
        Me.txtJigyoNendoFrom1.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.Era = "令和"
        Me.txtJigyoNendoFrom1.EraNumber = 5
        Me.txtJigyoNendoFrom1.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.EraSetting = True
        Me.txtJigyoNendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendoFrom1.Location = New System.Drawing.Point(164, 56)
        Me.txtJigyoNendoFrom1.Month = 0
        Me.txtJigyoNendoFrom1.Name = "txtJigyoNendoFrom1"
        Me.txtJigyoNendoFrom1.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendoFrom1.TabIndex = 1
        Me.txtJigyoNendoFrom1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.Year = 0
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 1024)
        Me.JalnorexLine2.TabIndex = 1179
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(24, 256)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 320)
        Me.JalnorexLine18.TabIndex = 1565
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine14.Location = New System.Drawing.Point(24, 512)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(802, 1)
        Me.JalnorexLine14.TabIndex = 1438
        Me.JalnorexLine14.TabStop = False
        '
        'lblSonkinChoka
        '
        Me.lblSonkinChoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblSonkinChoka.Location = New System.Drawing.Point(4, 414)
        Me.lblSonkinChoka.Name = "lblSonkinChoka"
        Me.lblSonkinChoka.Size = New System.Drawing.Size(16, 136)
        Me.lblSonkinChoka.TabIndex = 1584
        Me.lblSonkinChoka.Text = "損金算入限度超過額"
        '
        'lblSashihiki
        '
        Me.lblSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblSashihiki.Location = New System.Drawing.Point(4, 296)
        Me.lblSashihiki.Name = "lblSashihiki"
        Me.lblSashihiki.Size = New System.Drawing.Size(16, 48)
        Me.lblSashihiki.TabIndex = 1583
        Me.lblSashihiki.Text = "差　引"
        '
        'lblSonkinChokaYokukiKurikoshigaku2
        '
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblSonkinChokaYokukiKurikoshigaku2.Appearance = Appearance56
        Me.lblSonkinChokaYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinChokaYokukiKurikoshigaku2.JustifyFull = True
        Me.lblSonkinChokaYokukiKurikoshigaku2.Location = New System.Drawing.Point(41, 546)
        Me.lblSonkinChokaYokukiKurikoshigaku2.Name = "lblSonkinChokaYokukiKurikoshigaku2"
        Me.lblSonkinChokaYokukiKurikoshigaku2.Size = New System.Drawing.Size(88, 16)
        Me.lblSonkinChokaYokukiKurikoshigaku2.TabIndex = 1582
        Me.lblSonkinChokaYokukiKurikoshigaku2.Text = "(5)+(6)-(7)"
        '
        'lblSonkinChokaYokukiKurikoshigaku1
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblSonkinChokaYokukiKurikoshigaku1.Appearance = Appearance57
        Me.lblSonkinChokaYokukiKurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinChokaYokukiKurikoshigaku1.JustifyFull = True
        Me.lblSonkinChokaYokukiKurikoshigaku1.Location = New System.Drawing.Point(25, 531)
        Me.lblSonkinChokaYokukiKurikoshigaku1.Name = "lblSonkinChokaYokukiKurikoshigaku1"
        Me.lblSonkinChokaYokukiKurikoshigaku1.Size = New System.Drawing.Size(120, 16)
        Me.lblSonkinChokaYokukiKurikoshigaku1.TabIndex = 1581
        Me.lblSonkinChokaYokukiKurikoshigaku1.Text = "翌期への繰越額"
        '
        'lblSonkinChokaNinyogaku2
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblSonkinChokaNinyogaku2.Appearance = Appearance58
        Me.lblSonkinChokaNinyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinChokaNinyogaku2.JustifyFull = True
        Me.lblSonkinChokaNinyogaku2.Location = New System.Drawing.Point(25, 482)
        Me.lblSonkinChokaNinyogaku2.Name = "lblSonkinChokaNinyogaku2"
    End Sub
End Class
