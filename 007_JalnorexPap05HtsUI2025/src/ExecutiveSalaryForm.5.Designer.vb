Partial Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblRodoHakensakiShiharaiTotal1
        '
        Me.lblRodoHakensakiShiharaiTotal1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakensakiShiharaiTotal1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakensakiShiharaiTotal1.Location = New System.Drawing.Point(405, 1380)
        Me.lblRodoHakensakiShiharaiTotal1.Name = "lblRodoHakensakiShiharaiTotal1"
        Me.lblRodoHakensakiShiharaiTotal1.Size = New System.Drawing.Size(203, 16)
        Me.lblRodoHakensakiShiharaiTotal1.TabIndex = 941
        Me.lblRodoHakensakiShiharaiTotal1.Text = "派遣先から支払を受ける金額の合計"
        '
        'lblRodoHakenmotoShiharaiPercentGaku2
        '
        appearance294.TextHAlignAsString = "Center"
        appearance294.TextVAlignAsString = "Middle"
        Me.lblRodoHakenmotoShiharaiPercentGaku2.Appearance = appearance294
        Me.lblRodoHakenmotoShiharaiPercentGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakenmotoShiharaiPercentGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenmotoShiharaiPercentGaku2.JustifyFull = True
        Me.lblRodoHakenmotoShiharaiPercentGaku2.Location = New System.Drawing.Point(74, 1380)
        Me.lblRodoHakenmotoShiharaiPercentGaku2.Name = "lblRodoHakenmotoShiharaiPercentGaku2"
        Me.lblRodoHakenmotoShiharaiPercentGaku2.Size = New System.Drawing.Size(16, 16)
        Me.lblRodoHakenmotoShiharaiPercentGaku2.TabIndex = 942
        Me.lblRodoHakenmotoShiharaiPercentGaku2.Text = "75"
        '
        'lblRodoHakenmotoShiharaiPercentGaku4
        '
        appearance295.TextHAlignAsString = "Center"
        appearance295.TextVAlignAsString = "Middle"
        Me.lblRodoHakenmotoShiharaiPercentGaku4.Appearance = appearance295
        Me.lblRodoHakenmotoShiharaiPercentGaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakenmotoShiharaiPercentGaku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenmotoShiharaiPercentGaku4.JustifyFull = True
        Me.lblRodoHakenmotoShiharaiPercentGaku4.Location = New System.Drawing.Point(69, 1400)
        Me.lblRodoHakenmotoShiharaiPercentGaku4.Name = "lblRodoHakenmotoShiharaiPercentGaku4"
        Me.lblRodoHakenmotoShiharaiPercentGaku4.Size = New System.Drawing.Size(24, 16)
        Me.lblRodoHakenmotoShiharaiPercentGaku4.TabIndex = 943
        Me.lblRodoHakenmotoShiharaiPercentGaku4.Text = "100"
        '
        'lblRodoHakenmotoShiharaiPercentGaku3
        '
        Me.lblRodoHakenmotoShiharaiPercentGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblRodoHakenmotoShiharaiPercentGaku3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenmotoShiharaiPercentGaku3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Full
        Me.lblRodoHakenmotoShiharaiPercentGaku3.Location = New System.Drawing.Point(65, 1396)
        Me.lblRodoHakenmotoShiharaiPercentGaku3.Name = "lblRodoHakenmotoShiharaiPercentGaku3"
        Me.lblRodoHakenmotoShiharaiPercentGaku3.Size = New System.Drawing.Size(32, 1)
        Me.lblRodoHakenmotoShiharaiPercentGaku3.TabIndex = 944
        Me.lblRodoHakenmotoShiharaiPercentGaku3.TabStop = False
        '
        'lblRodoHakensakiShiharaiPercentGaku2
        '
        appearance296.TextHAlignAsString = "Center"
        appearance296.TextVAlignAsString = "Middle"
        Me.lblRodoHakensakiShiharaiPercentGaku2.Appearance = appearance296
        Me.lblRodoHakensakiShiharaiPercentGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakensakiShiharaiPercentGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakensakiShiharaiPercentGaku2.JustifyFull = True
        Me.lblRodoHakensakiShiharaiPercentGaku2.Location = New System.Drawing.Point(539, 1430)
        Me.lblRodoHakensakiShiharaiPercentGaku2.Name = "lblRodoHakensakiShiharaiPercentGaku2"
        Me.lblRodoHakensakiShiharaiPercentGaku2.Size = New System.Drawing.Size(16, 16)
        Me.lblRodoHakensakiShiharaiPercentGaku2.TabIndex = 945
        Me.lblRodoHakensakiShiharaiPercentGaku2.Text = "75"
        '
        'lblRodoHakensakiShiharaiPercentGaku3
        '
        Me.lblRodoHakensakiShiharaiPercentGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblRodoHakensakiShiharaiPercentGaku3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakensakiShiharaiPercentGaku3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Full
        Me.lblRodoHakensakiShiharaiPercentGaku3.Location = New System.Drawing.Point(530, 1446)
        Me.lblRodoHakensakiShiharaiPercentGaku3.Name = "lblRodoHakensakiShiharaiPercentGaku3"
        Me.lblRodoHakensakiShiharaiPercentGaku3.Size = New System.Drawing.Size(32, 1)
        Me.lblRodoHakensakiShiharaiPercentGaku3.TabIndex = 946
        Me.lblRodoHakensakiShiharaiPercentGaku3.TabStop = False
        '
        'lblRodoHakensakiShiharaiPercentGaku4
        '
        appearance297.TextHAlignAsString = "Center"
        appearance297.TextVAlignAsString = "Middle"
        Me.lblRodoHakensakiShiharaiPercentGaku4.Appearance = appearance297
        Me.lblRodoHakensakiShiharaiPercentGaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakensakiShiharaiPercentGaku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakensakiShiharaiPercentGaku4.JustifyFull = True
        Me.lblRodoHakensakiShiharaiPercentGaku4.Location = New System.Drawing.Point(534, 1450)
        Me.lblRodoHakensakiShiharaiPercentGaku4.Name = "lblRodoHakensakiShiharaiPercentGaku4"
        Me.lblRodoHakensakiShiharaiPercentGaku4.Size = New System.Drawing.Size(24, 16)
        Me.lblRodoHakensakiShiharaiPercentGaku4.TabIndex = 947
        Me.lblRodoHakensakiShiharaiPercentGaku4.Text = "100"
        '
        'txtRodoHakensakiShiharaiTotal
        '
        Me.txtRodoHakensakiShiharaiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoHakensakiShiharaiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoHakensakiShiharaiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtRodoHakensakiShiharaiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRodoHakensakiShiharaiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoHakensakiShiharaiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRodoHakensakiShiharaiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoHakensakiShiharaiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoHakensakiShiharaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoHakensakiShiharaiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoHakensakiShiharaiTotal.Location = New System.Drawing.Point(662, 1397)
        Me.txtRodoHakensakiShiharaiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoHakensakiShiharaiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoHakensakiShiharaiTotal.Name = "txtRodoHakensakiShiharaiTotal"
        Me.txtRodoHakensakiShiharaiTotal.ReadOnly = True
        Me.txtRodoHakensakiShiharaiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtRodoHakensakiShiharaiTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtRodoHakensakiShiharaiTotal.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoHakensakiShiharaiTotal.TabIndex = 949
        Me.txtRodoHakensakiShiharaiTotal.TabStop = False
        Me.txtRodoHakensakiShiharaiTotal.Value = Nothing
        '
        'txtRodoHakensakiShiharaiPercentGaku
        '
        Me.txtRodoHakensakiShiharaiPercentGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoHakensakiShiharaiPercentGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoHakensakiShiharaiPercentGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtRodoHakensakiShiharaiPercentGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRodoHakensakiShiharaiPercentGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoHakensakiShiharaiPercentGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRodoHakensakiShiharaiPercentGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoHakensakiShiharaiPercentGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoHakensakiShiharaiPercentGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoHakensakiShiharaiPercentGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoHakensakiShiharaiPercentGaku.Location = New System.Drawing.Point(662, 1446)
        Me.txtRodoHakensakiShiharaiPercentGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoHakensakiShiharaiPercentGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoHakensakiShiharaiPercentGaku.Name = "txtRodoHakensakiShiharaiPercentGaku"
        Me.txtRodoHakensakiShiharaiPercentGaku.ReadOnly = True
        Me.txtRodoHakensakiShiharaiPercentGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtRodoHakensakiShiharaiPercentGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtRodoHakensakiShiharaiPercentGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoHakensakiShiharaiPercentGaku.TabIndex = 950
        Me.txtRodoHakensakiShiharaiPercentGaku.TabStop = False
        Me.txtRodoHakensakiShiharaiPercentGaku.Value = Nothing
        '
        'txtRodoHakenmotoShiharaiPercentGaku
        '
        Me.txtRodoHakenmotoShiharaiPercentGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoHakenmotoShiharaiPercentGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoHakenmotoShiharaiPercentGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtRodoHakenmotoShiharaiPercentGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRodoHakenmotoShiharaiPercentGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoHakenmotoShiharaiPercentGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRodoHakenmotoShiharaiPercentGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoHakenmotoShiharaiPercentGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoHakenmotoShiharaiPercentGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoHakenmotoShiharaiPercentGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoHakenmotoShiharaiPercentGaku.Location = New System.Drawing.Point(250, 1397)
        Me.txtRodoHakenmotoShiharaiPercentGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoHakenmotoShiharaiPercentGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoHakenmotoShiharaiPercentGaku.Name = "txtRodoHakenmotoShiharaiPercentGaku"
        Me.txtRodoHakenmotoShiharaiPercentGaku.ReadOnly = True
        Me.txtRodoHakenmotoShiharaiPercentGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtRodoHakenmotoShiharaiPercentGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtRodoHakenmotoShiharaiPercentGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoHakenmotoShiharaiPercentGaku.TabIndex = 955
        Me.txtRodoHakenmotoShiharaiPercentGaku.TabStop = False
        Me.txtRodoHakenmotoShiharaiPercentGaku.Value = Nothing
        '
        'txtKoseiKikinFutanGaku
        '
        Me.txtKoseiKikinFutanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiKikinFutanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiKikinFutanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKoseiKikinFutanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoseiKikinFutanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiKikinFutanGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoseiKikinFutanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoseiKikinFutanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKikinFutanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiKikinFutanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoseiKikinFutanGaku.Location = New System.Drawing.Point(250, 997)
        Me.txtKoseiKikinFutanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiKikinFutanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiKikinFutanGaku.Name = "txtKoseiKikinFutanGaku"
        Me.txtKoseiKikinFutanGaku.ReadOnly = True
        Me.txtKoseiKikinFutanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtKoseiKikinFutanGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKoseiKikinFutanGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKikinFutanGaku.TabIndex = 957
        Me.txtKoseiKikinFutanGaku.TabStop = False
        Me.txtKoseiKikinFutanGaku.Value = Nothing
        '
        'txtKyuyoSubShokei
        '
        Me.txtKyuyoSubShokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoSubShokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoSubShokei.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKyuyoSubShokei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoSubShokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoSubShokei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoSubShokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKyuyoSubShokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoSubShokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSubShokei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKyuyoSubShokei.Location = New System.Drawing.Point(500, 496)
        Me.txtKyuyoSubShokei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoSubShokei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoSubShokei.Name = "txtKyuyoSubShokei"
        Me.txtKyuyoSubShokei.ReadOnly = True
        Me.txtKyuyoSubShokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtKyuyoSubShokei.Size = New System.Drawing.Size(144, 21)
        Me.txtKyuyoSubShokei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoSubShokei.TabIndex = 0
        Me.txtKyuyoSubShokei.TabStop = False
        Me.txtKyuyoSubShokei.Value = Nothing
        '
        'lblMaru4
        '
        appearance298.TextHAlignAsString = "Center"
        appearance298.TextVAlignAsString = "Middle"
        Me.lblMaru4.Appearance = appearance298
        Me.lblMaru4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru4.JustifyFull = True
        Me.lblMaru4.Location = New System.Drawing.Point(225, 1188)
        Me.lblMaru4.Name = "lblMaru4"
        Me.lblMaru4.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru4.TabIndex = 851
        Me.lblMaru4.Text = "④"
        '
        'lblKakekinTotal
        '
        appearance47.TextHAlignAsString = "Center"
        Me.lblKakekinTotal.Appearance = appearance47
        Me.lblKakekinTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakekinTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakekinTotal.Location = New System.Drawing.Point(16, 1188)
        Me.lblKakekinTotal.Name = "lblKakekinTotal"
        Me.lblKakekinTotal.Size = New System.Drawing.Size(182, 16)
        Me.lblKakekinTotal.TabIndex = 903
        Me.lblKakekinTotal.Text = "小計　1+2+3+4+5+6+7+10"
        '
        'txtKoseiKikinHaraiGaku
        '
        Me.txtKoseiKikinHaraiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiKikinHaraiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKoseiKikinHaraiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiKikinHaraiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKikinHaraiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiKikinHaraiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiKikinHaraiGaku.Location = New System.Drawing.Point(662, 697)
        Me.txtKoseiKikinHaraiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiKikinHaraiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiKikinHaraiGaku.Name = "txtKoseiKikinHaraiGaku"
        Me.txtKoseiKikinHaraiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtKoseiKikinHaraiGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKoseiKikinHaraiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKikinHaraiGaku.TabIndex = 13
        Me.txtKoseiKikinHaraiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiKikinHaraiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoseiKikinHaraiGaku.Value = Nothing
        '
        'txtKakuteiKyufuKigyoNenkinHaraiGaku
        '
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.Location = New System.Drawing.Point(662, 747)
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.Name = "txtKakuteiKyufuKigyoNenkinHaraiGaku"
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.TabIndex = 14
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku.Value = Nothing
        '
        'txtTekikakuNenkinHaraiGaku
        '
        Me.txtTekikakuNenkinHaraiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekikakuNenkinHaraiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtTekikakuNenkinHaraiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekikakuNenkinHaraiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTekikakuNenkinHaraiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekikakuNenkinHaraiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekikakuNenkinHaraiGaku.Location = New System.Drawing.Point(662, 797)
        Me.txtTekikakuNenkinHaraiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekikakuNenkinHaraiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekikakuNenkinHaraiGaku.Name = "txtTekikakuNenkinHaraiGaku"
        Me.txtTekikakuNenkinHaraiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtTekikakuNenkinHaraiGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtTekikakuNenkinHaraiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTekikakuNenkinHaraiGaku.TabIndex = 15
        Me.txtTekikakuNenkinHaraiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekikakuNenkinHaraiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekikakuNenkinHaraiGaku.Value = Nothing
        '
        'txtTokuteiTaishokuKyosaiHaraiGaku
        '
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.Location = New System.Drawing.Point(662, 847)
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.Name = "txtTokuteiTaishokuKyosaiHaraiGaku"
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.TabIndex = 16
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiTaishokuKyosaiHaraiGaku.Value = Nothing
        '
        'txtTekikakuNenkinRyuhoIkanGaku
        '
        Me.txtTekikakuNenkinRyuhoIkanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekikakuNenkinRyuhoIkanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtTekikakuNenkinRyuhoIkanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekikakuNenkinRyuhoIkanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTekikakuNenkinRyuhoIkanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekikakuNenkinRyuhoIkanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekikakuNenkinRyuhoIkanGaku.Location = New System.Drawing.Point(662, 897)
        Me.txtTekikakuNenkinRyuhoIkanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekikakuNenkinRyuhoIkanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekikakuNenkinRyuhoIkanGaku.Name = "txtTekikakuNenkinRyuhoIkanGaku"
        Me.txtTekikakuNenkinRyuhoIkanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.[Default] Or GrapeCity.Win.Input.KeyActions.Control), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControlEx, GrapeCity.Win.Input.KeyActions.MoveToPreviousControlEx})
        Me.txtTekikakuNenkinRyuhoIkanGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtTekikakuNenkinRyuhoIkanGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.TopRight, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTekikakuNenkinRyuhoIkanGaku.TabIndex = 17
        Me.txtTekikakuNenkinRyuhoIkanGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekikakuNenkinRyuhoIkanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekikakuNenkinRyuhoIkanGaku.Value = Nothing
        '
        'txtKigyoNenkinKobetsuHaraiGaku
        '
        Me.txtKigyoNenkinKobetsuHaraiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKigyoNenkinKobetsuHaraiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKigyoNenkinKobetsuHaraiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKigyoNenkinKobetsuHaraiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKigyoNenkinKobetsuHaraiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKigyoNenkinKobetsuHaraiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKigyoNenkinKobetsuHaraiGaku.Location = New System.Drawing.Point(662, 947)
        Me.txtKigyoNenkinKobetsuHaraiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKigyoNenkinKobetsuHaraiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKigyoNenkinKobetsuHaraiGaku.Name = "txtKigyoNenkinKobetsuHaraiGaku"
    End Sub

End Class
