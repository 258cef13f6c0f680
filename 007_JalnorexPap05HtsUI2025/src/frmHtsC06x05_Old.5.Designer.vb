Partial Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1421 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1411 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1412 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1413 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1414 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1415 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1416 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1417 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1418 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1419 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txt31KobutsuSanteiShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txt31KobutsuSanteiShotoku, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txt31KobutsuSanteiShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt31KobutsuSanteiShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt31KobutsuSanteiShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt31KobutsuSanteiShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt31KobutsuSanteiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt31KobutsuSanteiShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt31KobutsuSanteiShotoku.Location = New System.Drawing.Point(683, 193)
        Me.txt31KobutsuSanteiShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt31KobutsuSanteiShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt31KobutsuSanteiShotoku.Name = "txt31KobutsuSanteiShotoku"
        Me.txt31KobutsuSanteiShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.N10000Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.N10000Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.M10000Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.M10000Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txt31KobutsuSanteiShotoku.Size = New System.Drawing.Size(136, 20)
        Me.txt31KobutsuSanteiShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, CType(True, Short), CType(True, Short), GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt31KobutsuSanteiShotoku.TabIndex = 39
        Me.txt31KobutsuSanteiShotoku.Value = Nothing
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(680, 24)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 368)
        Me.JalnorexLine46.TabIndex = 2088
        Me.JalnorexLine46.TabStop = False
        '
        'txt30GaikokuJigyoShotoku
        '
        Me.txt30GaikokuJigyoShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt30GaikokuJigyoShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txt30GaikokuJigyoShotoku, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txt30GaikokuJigyoShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt30GaikokuJigyoShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt30GaikokuJigyoShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txt30GaikokuJigyoShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt30GaikokuJigyoShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt30GaikokuJigyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt30GaikokuJigyoShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt30GaikokuJigyoShotoku.Location = New System.Drawing.Point(683, 144)
        Me.txt30GaikokuJigyoShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt30GaikokuJigyoShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt30GaikokuJigyoShotoku.Name = "txt30GaikokuJigyoShotoku"
        Me.txt30GaikokuJigyoShotoku.ReadOnly = True
        Me.txt30GaikokuJigyoShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.N10000Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.N10000Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.M10000Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.M10000Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txt30GaikokuJigyoShotoku.Size = New System.Drawing.Size(136, 21)
        Me.txt30GaikokuJigyoShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, CType(True, Short), CType(True, Short), GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt30GaikokuJigyoShotoku.TabIndex = 38
        Me.txt30GaikokuJigyoShotoku.TabStop = False
        Me.txt30GaikokuJigyoShotoku.Value = Nothing
        '
        'txt29KimatsuSoJyugyoinsu
        '
        Me.txt29KimatsuSoJyugyoinsu.BackColor = System.Drawing.Color.White
        Me.txt29KimatsuSoJyugyoinsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txt29KimatsuSoJyugyoinsu, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txt29KimatsuSoJyugyoinsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt29KimatsuSoJyugyoinsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt29KimatsuSoJyugyoinsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txt29KimatsuSoJyugyoinsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt29KimatsuSoJyugyoinsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt29KimatsuSoJyugyoinsu.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txt29KimatsuSoJyugyoinsu.Location = New System.Drawing.Point(720, 91)
        Me.txt29KimatsuSoJyugyoinsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt29KimatsuSoJyugyoinsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt29KimatsuSoJyugyoinsu.Name = "txt29KimatsuSoJyugyoinsu"
        Me.txt29KimatsuSoJyugyoinsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.N10000Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.N10000Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.M10000Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.M10000Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txt29KimatsuSoJyugyoinsu.Size = New System.Drawing.Size(68, 20)
        Me.txt29KimatsuSoJyugyoinsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, CType(True, Short), CType(True, Short), GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt29KimatsuSoJyugyoinsu.TabIndex = 37
        Me.txt29KimatsuSoJyugyoinsu.Value = Nothing
        '
        'txt28GaikokuJigyoKimatsuJugyoinsu
        '
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.BackColor = System.Drawing.Color.White
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txt28GaikokuJigyoKimatsuJugyoinsu, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Location = New System.Drawing.Point(720, 42)
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Name = "txt28GaikokuJigyoKimatsuJugyoinsu"
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.N10000Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.N10000Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.M10000Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.M10000Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Size = New System.Drawing.Size(68, 20)
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, CType(True, Short), CType(True, Short), GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.TabIndex = 36
        Me.txt28GaikokuJigyoKimatsuJugyoinsu.Value = Nothing
        '
        'lbl30Yen
        '
        Appearance1410.TextVAlignAsString = "Middle"
        Me.lbl30Yen.Appearance = Appearance1410
        Me.lbl30Yen.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30Yen.Location = New System.Drawing.Point(804, 128)
        Me.lbl30Yen.Name = "lbl30Yen"
        Me.lbl30Yen.Size = New System.Drawing.Size(14, 14)
        Me.lbl30Yen.TabIndex = 2084
        Me.lbl30Yen.Text = "円"
        '
        'lblNo34
        '
        Me.lblNo34.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo34.IsEllipse = True
        Me.lblNo34.Location = New System.Drawing.Point(662, 358)
        Me.lblNo34.Name = "lblNo34"
        Me.lblNo34.Size = New System.Drawing.Size(16, 14)
        Me.lblNo34.TabIndex = 2083
        Me.lblNo34.TabStop = False
        Me.lblNo34.Text = "42"
        Me.lblNo34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo33
        '
        Me.lblNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo33.IsEllipse = True
        Me.lblNo33.Location = New System.Drawing.Point(662, 304)
        Me.lblNo33.Name = "lblNo33"
        Me.lblNo33.Size = New System.Drawing.Size(16, 14)
        Me.lblNo33.TabIndex = 2082
        Me.lblNo33.TabStop = False
        Me.lblNo33.Text = "41"
        Me.lblNo33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo32
        '
        Me.lblNo32.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo32.IsEllipse = True
        Me.lblNo32.Location = New System.Drawing.Point(662, 250)
        Me.lblNo32.Name = "lblNo32"
        Me.lblNo32.Size = New System.Drawing.Size(16, 14)
        Me.lblNo32.TabIndex = 2081
        Me.lblNo32.TabStop = False
        Me.lblNo32.Text = "40"
        Me.lblNo32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo31
        '
        Me.lblNo31.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo31.IsEllipse = True
        Me.lblNo31.Location = New System.Drawing.Point(662, 196)
        Me.lblNo31.Name = "lblNo31"
        Me.lblNo31.Size = New System.Drawing.Size(16, 14)
        Me.lblNo31.TabIndex = 2080
        Me.lblNo31.TabStop = False
        Me.lblNo31.Text = "39"
        Me.lblNo31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo30
        '
        Me.lblNo30.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo30.IsEllipse = True
        Me.lblNo30.Location = New System.Drawing.Point(662, 143)
        Me.lblNo30.Name = "lblNo30"
        Me.lblNo30.Size = New System.Drawing.Size(16, 14)
        Me.lblNo30.TabIndex = 2079
        Me.lblNo30.TabStop = False
        Me.lblNo30.Text = "38"
        Me.lblNo30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo29
        '
        Me.lblNo29.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo29.IsEllipse = True
        Me.lblNo29.Location = New System.Drawing.Point(662, 94)
        Me.lblNo29.Name = "lblNo29"
        Me.lblNo29.Size = New System.Drawing.Size(16, 14)
        Me.lblNo29.TabIndex = 2078
        Me.lblNo29.TabStop = False
        Me.lblNo29.Text = "37"
        Me.lblNo29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo28
        '
        Me.lblNo28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo28.IsEllipse = True
        Me.lblNo28.Location = New System.Drawing.Point(662, 44)
        Me.lblNo28.Name = "lblNo28"
        Me.lblNo28.Size = New System.Drawing.Size(16, 14)
        Me.lblNo28.TabIndex = 2077
        Me.lblNo28.TabStop = False
        Me.lblNo28.Text = "36"
        Me.lblNo28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34KobutsuShotoku4
        '
        Me.lbl34KobutsuShotoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl34KobutsuShotoku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl34KobutsuShotoku4.IsEllipse = True
        Me.lbl34KobutsuShotoku4.Location = New System.Drawing.Point(578, 371)
        Me.lbl34KobutsuShotoku4.Name = "lbl34KobutsuShotoku4"
        Me.lbl34KobutsuShotoku4.Size = New System.Drawing.Size(16, 14)
        Me.lbl34KobutsuShotoku4.TabIndex = 2076
        Me.lbl34KobutsuShotoku4.TabStop = False
        Me.lbl34KobutsuShotoku4.Text = "40"
        Me.lbl34KobutsuShotoku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34KobutsuShotoku3
        '
        Me.lbl34KobutsuShotoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl34KobutsuShotoku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl34KobutsuShotoku3.IsEllipse = True
        Me.lbl34KobutsuShotoku3.Location = New System.Drawing.Point(538, 371)
        Me.lbl34KobutsuShotoku3.Name = "lbl34KobutsuShotoku3"
        Me.lbl34KobutsuShotoku3.Size = New System.Drawing.Size(16, 14)
        Me.lbl34KobutsuShotoku3.TabIndex = 2075
        Me.lbl34KobutsuShotoku3.TabStop = False
        Me.lbl34KobutsuShotoku3.Text = "41"
        Me.lbl34KobutsuShotoku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34KobutsuShotoku2
        '
        Me.lbl34KobutsuShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl34KobutsuShotoku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl34KobutsuShotoku2.IsEllipse = True
        Me.lbl34KobutsuShotoku2.Location = New System.Drawing.Point(494, 371)
        Me.lbl34KobutsuShotoku2.Name = "lbl34KobutsuShotoku2"
        Me.lbl34KobutsuShotoku2.Size = New System.Drawing.Size(16, 14)
        Me.lbl34KobutsuShotoku2.TabIndex = 2074
        Me.lbl34KobutsuShotoku2.TabStop = False
        Me.lbl34KobutsuShotoku2.Text = "39"
        Me.lbl34KobutsuShotoku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34KobutsuShotoku5
        '
        Appearance1421.TextVAlignAsString = "Middle"
        Me.lbl34KobutsuShotoku5.Appearance = Appearance1421
        Me.lbl34KobutsuShotoku5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl34KobutsuShotoku5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl34KobutsuShotoku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl34KobutsuShotoku5.Location = New System.Drawing.Point(432, 364)
        Me.lbl34KobutsuShotoku5.Name = "lbl34KobutsuShotoku5"
        Me.lbl34KobutsuShotoku5.Size = New System.Drawing.Size(228, 28)
        Me.lbl34KobutsuShotoku5.TabIndex = 2072
        Me.lbl34KobutsuShotoku5.Text = "　　　　　　× 　　／"
        '
        'lbl34KobutsuShotoku1
        '
        Appearance1411.TextVAlignAsString = "Middle"
        Me.lbl34KobutsuShotoku1.Appearance = Appearance1411
        Me.lbl34KobutsuShotoku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl34KobutsuShotoku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl34KobutsuShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl34KobutsuShotoku1.JustifyFull = True
        Me.lbl34KobutsuShotoku1.Location = New System.Drawing.Point(432, 340)
        Me.lbl34KobutsuShotoku1.Name = "lbl34KobutsuShotoku1"
        Me.lbl34KobutsuShotoku1.Size = New System.Drawing.Size(228, 24)
        Me.lbl34KobutsuShotoku1.TabIndex = 2071
        Me.lbl34KobutsuShotoku1.Text = "鉱物の掘採事業の所得"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(427, 338)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(397, 1)
        Me.JalnorexLine44.TabIndex = 2070
        Me.JalnorexLine44.TabStop = False
        '
        'lbl33KosanzeiKobutsuKakaku2
        '
        Appearance1412.TextVAlignAsString = "Middle"
        Me.lbl33KosanzeiKobutsuKakaku2.Appearance = Appearance1412
        Me.lbl33KosanzeiKobutsuKakaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl33KosanzeiKobutsuKakaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl33KosanzeiKobutsuKakaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl33KosanzeiKobutsuKakaku2.Location = New System.Drawing.Point(432, 310)
        Me.lbl33KosanzeiKobutsuKakaku2.Name = "lbl33KosanzeiKobutsuKakaku2"
        Me.lbl33KosanzeiKobutsuKakaku2.Size = New System.Drawing.Size(228, 28)
        Me.lbl33KosanzeiKobutsuKakaku2.TabIndex = 2069
        Me.lbl33KosanzeiKobutsuKakaku2.Text = "価額"
        '
        'lbl33KosanzeiKobutsuKakaku1
        '
        Appearance1413.TextVAlignAsString = "Middle"
        Me.lbl33KosanzeiKobutsuKakaku1.Appearance = Appearance1413
        Me.lbl33KosanzeiKobutsuKakaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl33KosanzeiKobutsuKakaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl33KosanzeiKobutsuKakaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl33KosanzeiKobutsuKakaku1.Location = New System.Drawing.Point(432, 286)
        Me.lbl33KosanzeiKobutsuKakaku1.Name = "lbl33KosanzeiKobutsuKakaku1"
        Me.lbl33KosanzeiKobutsuKakaku1.Size = New System.Drawing.Size(228, 24)
        Me.lbl33KosanzeiKobutsuKakaku1.TabIndex = 2068
        Me.lbl33KosanzeiKobutsuKakaku1.Text = "鉱産税の課税標準であるべき鉱物の"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(427, 284)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(397, 1)
        Me.JalnorexLine42.TabIndex = 2067
        Me.JalnorexLine42.TabStop = False
        '
        'lbl32SeisanhinShunyu2
        '
        Appearance1414.TextVAlignAsString = "Middle"
        Me.lbl32SeisanhinShunyu2.Appearance = Appearance1414
        Me.lbl32SeisanhinShunyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl32SeisanhinShunyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl32SeisanhinShunyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl32SeisanhinShunyu2.Location = New System.Drawing.Point(432, 256)
        Me.lbl32SeisanhinShunyu2.Name = "lbl32SeisanhinShunyu2"
        Me.lbl32SeisanhinShunyu2.Size = New System.Drawing.Size(228, 28)
        Me.lbl32SeisanhinShunyu2.TabIndex = 2066
        Me.lbl32SeisanhinShunyu2.Text = "金額から買鉱価格を差し引いた金額"
        '
        'lbl32SeisanhinShunyu1
        '
        Appearance1415.TextVAlignAsString = "Middle"
        Me.lbl32SeisanhinShunyu1.Appearance = Appearance1415
        Me.lbl32SeisanhinShunyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl32SeisanhinShunyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl32SeisanhinShunyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl32SeisanhinShunyu1.Location = New System.Drawing.Point(432, 232)
        Me.lbl32SeisanhinShunyu1.Name = "lbl32SeisanhinShunyu1"
        Me.lbl32SeisanhinShunyu1.Size = New System.Drawing.Size(228, 24)
        Me.lbl32SeisanhinShunyu1.TabIndex = 2065
        Me.lbl32SeisanhinShunyu1.Text = "生産品の収入金額又は生産品の収入"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(427, 230)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(397, 1)
        Me.JalnorexLine40.TabIndex = 2064
        Me.JalnorexLine40.TabStop = False
        '
        'lbl31KobutsuSanteiShotoku2
        '
        Appearance1416.TextVAlignAsString = "Middle"
        Me.lbl31KobutsuSanteiShotoku2.Appearance = Appearance1416
        Me.lbl31KobutsuSanteiShotoku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl31KobutsuSanteiShotoku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl31KobutsuSanteiShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl31KobutsuSanteiShotoku2.Location = New System.Drawing.Point(432, 202)
        Me.lbl31KobutsuSanteiShotoku2.Name = "lbl31KobutsuSanteiShotoku2"
        Me.lbl31KobutsuSanteiShotoku2.Size = New System.Drawing.Size(228, 28)
        Me.lbl31KobutsuSanteiShotoku2.TabIndex = 2063
        Me.lbl31KobutsuSanteiShotoku2.Text = "て算定した所得"
        '
        'lbl31KobutsuSanteiShotoku1
        '
        Appearance1417.TextVAlignAsString = "Middle"
        Me.lbl31KobutsuSanteiShotoku1.Appearance = Appearance1417
        Me.lbl31KobutsuSanteiShotoku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl31KobutsuSanteiShotoku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl31KobutsuSanteiShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl31KobutsuSanteiShotoku1.Location = New System.Drawing.Point(432, 178)
        Me.lbl31KobutsuSanteiShotoku1.Name = "lbl31KobutsuSanteiShotoku1"
        Me.lbl31KobutsuSanteiShotoku1.Size = New System.Drawing.Size(228, 24)
        Me.lbl31KobutsuSanteiShotoku1.TabIndex = 2062
        Me.lbl31KobutsuSanteiShotoku1.Text = "鉱物の掘採事業と精錬事業とを通じ"
        '
        'lblKobutsuSaikutsuJigyoShotoku
        '
        Appearance1418.TextVAlignAsString = "Middle"
        Me.lblKobutsuSaikutsuJigyoShotoku.Appearance = Appearance1418
        Me.lblKobutsuSaikutsuJigyoShotoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobutsuSaikutsuJigyoShotoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobutsuSaikutsuJigyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobutsuSaikutsuJigyoShotoku.Location = New System.Drawing.Point(409, 178)
        Me.lblKobutsuSaikutsuJigyoShotoku.Name = "lblKobutsuSaikutsuJigyoShotoku"
        Me.lblKobutsuSaikutsuJigyoShotoku.Size = New System.Drawing.Size(17, 214)
        Me.lblKobutsuSaikutsuJigyoShotoku.TabIndex = 2061
        Me.lblKobutsuSaikutsuJigyoShotoku.Text = "鉱物の掘採事業の所得"
        '
        'lbl30GaikokuJigyoShotoku4
        '
        Me.lbl30GaikokuJigyoShotoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30GaikokuJigyoShotoku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl30GaikokuJigyoShotoku4.IsEllipse = True
        Me.lbl30GaikokuJigyoShotoku4.Location = New System.Drawing.Point(590, 154)
        Me.lbl30GaikokuJigyoShotoku4.Name = "lbl30GaikokuJigyoShotoku4"
        Me.lbl30GaikokuJigyoShotoku4.Size = New System.Drawing.Size(16, 14)
        Me.lbl30GaikokuJigyoShotoku4.TabIndex = 2059
        Me.lbl30GaikokuJigyoShotoku4.TabStop = False
        Me.lbl30GaikokuJigyoShotoku4.Text = "37"
        Me.lbl30GaikokuJigyoShotoku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30GaikokuJigyoShotoku3
        '
        Me.lbl30GaikokuJigyoShotoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30GaikokuJigyoShotoku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl30GaikokuJigyoShotoku3.IsEllipse = True
        Me.lbl30GaikokuJigyoShotoku3.Location = New System.Drawing.Point(556, 154)
        Me.lbl30GaikokuJigyoShotoku3.Name = "lbl30GaikokuJigyoShotoku3"
        Me.lbl30GaikokuJigyoShotoku3.Size = New System.Drawing.Size(16, 14)
        Me.lbl30GaikokuJigyoShotoku3.TabIndex = 2058
        Me.lbl30GaikokuJigyoShotoku3.TabStop = False
        Me.lbl30GaikokuJigyoShotoku3.Text = "36"
        Me.lbl30GaikokuJigyoShotoku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30GaikokuJigyoShotoku2
        '
        Appearance1419.TextVAlignAsString = "Middle"
        Me.lbl30GaikokuJigyoShotoku2.Appearance = Appearance1419
        Me.lbl30GaikokuJigyoShotoku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl30GaikokuJigyoShotoku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl30GaikokuJigyoShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30GaikokuJigyoShotoku2.Location = New System.Drawing.Point(432, 148)
        Me.lbl30GaikokuJigyoShotoku2.Name = "lbl30GaikokuJigyoShotoku2"
        Me.lbl30GaikokuJigyoShotoku2.Size = New System.Drawing.Size(228, 28)
        Me.lbl30GaikokuJigyoShotoku2.TabIndex = 2057
        Me.lbl30GaikokuJigyoShotoku2.Text = "　　　　(⑮＋⑨)×　 ／"
        '
        'lbl30GaikokuJigyoShotoku1
        '
        Appearance14110.TextVAlignAsString = "Middle"
        Me.lbl30GaikokuJigyoShotoku1.Appearance = Appearance14110
        Me.lbl30GaikokuJigyoShotoku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl30GaikokuJigyoShotoku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl30GaikokuJigyoShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30GaikokuJigyoShotoku1.Location = New System.Drawing.Point(432, 126)
        Me.lbl30GaikokuJigyoShotoku1.Name = "lbl30GaikokuJigyoShotoku1"
        Me.lbl30GaikokuJigyoShotoku1.Size = New System.Drawing.Size(228, 22)
        Me.lbl30GaikokuJigyoShotoku1.TabIndex = 2056
        Me.lbl30GaikokuJigyoShotoku1.Text = "外 国 か ら 生 ず る 事 業 所 得"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(427, 78)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(397, 1)
        Me.JalnorexLine38.TabIndex = 2055
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(427, 124)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(397, 1)
        Me.JalnorexLine37.TabIndex = 2054
        Me.JalnorexLine37.TabStop = False
        '
        'lbl28GaikokuJigyoKimatsuJugyoinsu2
        '
        Appearance14111.TextVAlignAsString = "Middle"
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.Appearance = Appearance14111
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.Location = New System.Drawing.Point(432, 50)
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.Name = "lbl28GaikokuJigyoKimatsuJugyoinsu2"
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.Size = New System.Drawing.Size(228, 28)
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.TabIndex = 2053
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu2.Text = "末の従業者数"
        '
        'lbl28GaikokuJigyoKimatsuJugyoinsu1
        '
        Appearance14112.TextVAlignAsString = "Middle"
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.Appearance = Appearance14112
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.Location = New System.Drawing.Point(432, 26)
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.Name = "lbl28GaikokuJigyoKimatsuJugyoinsu1"
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.Size = New System.Drawing.Size(228, 24)
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.TabIndex = 2052
        Me.lbl28GaikokuJigyoKimatsuJugyoinsu1.Text = "外国における事務所又は事業所の期"
        '
        'lbl29KimatsuSoJyugyoinsu
        '
        Appearance14113.TextVAlignAsString = "Middle"
        Me.lbl29KimatsuSoJyugyoinsu.Appearance = Appearance14113
        Me.lbl29KimatsuSoJyugyoinsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl29KimatsuSoJyugyoinsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl29KimatsuSoJyugyoinsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl29KimatsuSoJyugyoinsu.Location = New System.Drawing.Point(432, 80)
        Me.lbl29KimatsuSoJyugyoinsu.Name = "lbl29KimatsuSoJyugyoinsu"
        Me.lbl29KimatsuSoJyugyoinsu.Size = New System.Drawing.Size(228, 44)
        Me.lbl29KimatsuSoJyugyoinsu.TabIndex = 2051
        Me.lbl29KimatsuSoJyugyoinsu.Text = " 期　末　の　総　従　業　者　数"
        '
        'lblGaikokuJigyoKizokuShotoku
        '
        Appearance14114.TextVAlignAsString = "Middle"
        Me.lblGaikokuJigyoKizokuShotoku.Appearance = Appearance14114
        Me.lblGaikokuJigyoKizokuShotoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikokuJigyoKizokuShotoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikokuJigyoKizokuShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuJigyoKizokuShotoku.Location = New System.Drawing.Point(409, 26)
        Me.lblGaikokuJigyoKizokuShotoku.Name = "lblGaikokuJigyoKizokuShotoku"
        Me.lblGaikokuJigyoKizokuShotoku.Size = New System.Drawing.Size(17, 150)
        Me.lblGaikokuJigyoKizokuShotoku.TabIndex = 2050
        Me.lblGaikokuJigyoKizokuShotoku.Text = "外国の事業に帰属する所得"
    End Sub

End Class
