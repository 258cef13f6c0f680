Partial Public Class frmHtsB16x08
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance589 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance590 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance591 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtTokibunSonkinKeiriGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunSonkinKeiriGaku1.Name = "txtTokibunSonkinKeiriGaku1"
        Me.txtTokibunSonkinKeiriGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunSonkinKeiriGaku1.Size = New System.Drawing.Size(104, 21)
        Me.txtTokibunSonkinKeiriGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinKeiriGaku1.TabIndex = 6
        Me.txtTokibunSonkinKeiriGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokibunSonkinKeiriGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokibunSonkinKeiriGaku1.Value = Nothing
        '
        'lblEn4_1
        '
        appearance301.TextHAlignAsString = "Center"
        appearance301.TextVAlignAsString = "Middle"
        Me.lblEn4_1.Appearance = appearance301
        Me.lblEn4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4_1.Location = New System.Drawing.Point(252, 231)
        Me.lblEn4_1.Name = "lblEn4_1"
        Me.lblEn4_1.Size = New System.Drawing.Size(18, 16)
        Me.lblEn4_1.TabIndex = 1516
        Me.lblEn4_1.Text = "円"
        '
        'lblEn4_6
        '
        appearance302.TextHAlignAsString = "Center"
        appearance302.TextVAlignAsString = "Middle"
        Me.lblEn4_6.Appearance = appearance302
        Me.lblEn4_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4_6.Location = New System.Drawing.Point(803, 231)
        Me.lblEn4_6.Name = "lblEn4_6"
        Me.lblEn4_6.Size = New System.Drawing.Size(18, 16)
        Me.lblEn4_6.TabIndex = 1515
        Me.lblEn4_6.Text = "円"
        '
        'lblEn4_5
        '
        appearance303.TextHAlignAsString = "Center"
        appearance303.TextVAlignAsString = "Middle"
        Me.lblEn4_5.Appearance = appearance303
        Me.lblEn4_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4_5.Location = New System.Drawing.Point(692, 231)
        Me.lblEn4_5.Name = "lblEn4_5"
        Me.lblEn4_5.Size = New System.Drawing.Size(18, 16)
        Me.lblEn4_5.TabIndex = 1514
        Me.lblEn4_5.Text = "円"
        '
        'lblEn4_4
        '
        appearance304.TextHAlignAsString = "Center"
        appearance304.TextVAlignAsString = "Middle"
        Me.lblEn4_4.Appearance = appearance304
        Me.lblEn4_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4_4.Location = New System.Drawing.Point(581, 231)
        Me.lblEn4_4.Name = "lblEn4_4"
        Me.lblEn4_4.Size = New System.Drawing.Size(18, 16)
        Me.lblEn4_4.TabIndex = 1513
        Me.lblEn4_4.Text = "円"
        '
        'lblEn4_2
        '
        appearance589.TextHAlignAsString = "Center"
        appearance589.TextVAlignAsString = "Middle"
        Me.lblEn4_2.Appearance = appearance589
        Me.lblEn4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4_2.Location = New System.Drawing.Point(359, 231)
        Me.lblEn4_2.Name = "lblEn4_2"
        Me.lblEn4_2.Size = New System.Drawing.Size(18, 16)
        Me.lblEn4_2.TabIndex = 1512
        Me.lblEn4_2.Text = "円"
        '
        'lblEn4_3
        '
        appearance590.TextHAlignAsString = "Center"
        appearance590.TextVAlignAsString = "Middle"
        Me.lblEn4_3.Appearance = appearance590
        Me.lblEn4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4_3.Location = New System.Drawing.Point(470, 231)
        Me.lblEn4_3.Name = "lblEn4_3"
        Me.lblEn4_3.Size = New System.Drawing.Size(18, 16)
        Me.lblEn4_3.TabIndex = 1511
        Me.lblEn4_3.Text = "円"
        '
        'txtTokibunSonkinSannyuGendo6
        '
        Me.txtTokibunSonkinSannyuGendo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokibunSonkinSannyuGendo6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokibunSonkinSannyuGendo6.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTokibunSonkinSannyuGendo6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokibunSonkinSannyuGendo6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo6.Location = New System.Drawing.Point(719, 250)
        Me.txtTokibunSonkinSannyuGendo6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokibunSonkinSannyuGendo6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunSonkinSannyuGendo6.Name = "txtTokibunSonkinSannyuGendo6"
        Me.txtTokibunSonkinSannyuGendo6.ReadOnly = True
        Me.txtTokibunSonkinSannyuGendo6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunSonkinSannyuGendo6.Size = New System.Drawing.Size(104, 22)
        Me.txtTokibunSonkinSannyuGendo6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo6.TabIndex = 68
        Me.txtTokibunSonkinSannyuGendo6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokibunSonkinSannyuGendo6.Value = Nothing
        '
        'txtTokibunSonkinSannyuGendo5
        '
        Me.txtTokibunSonkinSannyuGendo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokibunSonkinSannyuGendo5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokibunSonkinSannyuGendo5.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTokibunSonkinSannyuGendo5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokibunSonkinSannyuGendo5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo5.Location = New System.Drawing.Point(608, 250)
        Me.txtTokibunSonkinSannyuGendo5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokibunSonkinSannyuGendo5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunSonkinSannyuGendo5.Name = "txtTokibunSonkinSannyuGendo5"
        Me.txtTokibunSonkinSannyuGendo5.ReadOnly = True
        Me.txtTokibunSonkinSannyuGendo5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunSonkinSannyuGendo5.Size = New System.Drawing.Size(104, 22)
        Me.txtTokibunSonkinSannyuGendo5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo5.TabIndex = 57
        Me.txtTokibunSonkinSannyuGendo5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokibunSonkinSannyuGendo5.Value = Nothing
        '
        'txtTokibunSonkinSannyuGendo4
        '
        Me.txtTokibunSonkinSannyuGendo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokibunSonkinSannyuGendo4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokibunSonkinSannyuGendo4.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTokibunSonkinSannyuGendo4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokibunSonkinSannyuGendo4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo4.Location = New System.Drawing.Point(497, 250)
        Me.txtTokibunSonkinSannyuGendo4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokibunSonkinSannyuGendo4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunSonkinSannyuGendo4.Name = "txtTokibunSonkinSannyuGendo4"
        Me.txtTokibunSonkinSannyuGendo4.ReadOnly = True
        Me.txtTokibunSonkinSannyuGendo4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunSonkinSannyuGendo4.Size = New System.Drawing.Size(104, 22)
        Me.txtTokibunSonkinSannyuGendo4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo4.TabIndex = 44
        Me.txtTokibunSonkinSannyuGendo4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokibunSonkinSannyuGendo4.Value = Nothing
        '
        'txtTokibunSonkinSannyuGendo2
        '
        Me.txtTokibunSonkinSannyuGendo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokibunSonkinSannyuGendo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokibunSonkinSannyuGendo2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTokibunSonkinSannyuGendo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokibunSonkinSannyuGendo2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo2.Location = New System.Drawing.Point(275, 250)
        Me.txtTokibunSonkinSannyuGendo2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokibunSonkinSannyuGendo2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunSonkinSannyuGendo2.Name = "txtTokibunSonkinSannyuGendo2"
        Me.txtTokibunSonkinSannyuGendo2.ReadOnly = True
        Me.txtTokibunSonkinSannyuGendo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunSonkinSannyuGendo2.Size = New System.Drawing.Size(104, 22)
        Me.txtTokibunSonkinSannyuGendo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo2.TabIndex = 18
        Me.txtTokibunSonkinSannyuGendo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokibunSonkinSannyuGendo2.Value = Nothing
        '
        'txtTokibunSonkinSannyuGendo3
        '
        Me.txtTokibunSonkinSannyuGendo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokibunSonkinSannyuGendo3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokibunSonkinSannyuGendo3.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTokibunSonkinSannyuGendo3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokibunSonkinSannyuGendo3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokibunSonkinSannyuGendo3.Location = New System.Drawing.Point(386, 250)
        Me.txtTokibunSonkinSannyuGendo3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokibunSonkinSannyuGendo3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunSonkinSannyuGendo3.Name = "txtTokibunSonkinSannyuGendo3"
        Me.txtTokibunSonkinSannyuGendo3.ReadOnly = True
        Me.txtTokibunSonkinSannyuGendo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunSonkinSannyuGendo3.Size = New System.Drawing.Size(104, 22)
        Me.txtTokibunSonkinSannyuGendo3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokibunSonkinSannyuGendo3.TabIndex = 31
        Me.txtTokibunSonkinSannyuGendo3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokibunSonkinSannyuGendo3.Value = Nothing
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(24, 656)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(802, 1)
        Me.JalnorexLine17.TabIndex = 1505
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 727)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(827, 2)
        Me.JalnorexLine16.TabIndex = 1504
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(160, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 728)
        Me.JalnorexLine5.TabIndex = 69
        Me.JalnorexLine5.TabStop = False
        '
        'lblEn2_2
        '
        appearance591.TextHAlignAsString = "Center"
        appearance591.TextVAlignAsString = "Middle"
        Me.lblEn2_2.Appearance = appearance591
        Me.lblEn2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2_2.Location = New System.Drawing.Point(359, 87)
        Me.lblEn2_2.Name = "lblEn2_2"
        Me.lblEn2_2.Size = New System.Drawing.Size(18, 16)
        Me.lblEn2_2.TabIndex = 1502
        Me.lblEn2_2.Text = "円"
        '
        'lblEn2_3
        '
        appearance592.TextHAlignAsString = "Center"
        appearance592.TextVAlignAsString = "Middle"
        Me.lblEn2_3.Appearance = appearance592
        Me.lblEn2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2_3.Location = New System.Drawing.Point(470, 87)
        Me.lblEn2_3.Name = "lblEn2_3"
        Me.lblEn2_3.Size = New System.Drawing.Size(18, 16)
        Me.lblEn2_3.TabIndex = 1501
        Me.lblEn2_3.Text = "円"
        '
        'lblEn2_4
        '
        appearance141.TextHAlignAsString = "Center"
        appearance141.TextVAlignAsString = "Middle"
        Me.lblEn2_4.Appearance = appearance141
        Me.lblEn2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2_4.Location = New System.Drawing.Point(581, 87)
        Me.lblEn2_4.Name = "lblEn2_4"
        Me.lblEn2_4.Size = New System.Drawing.Size(18, 16)
        Me.lblEn2_4.TabIndex = 1500
        Me.lblEn2_4.Text = "円"
        '
        'lblEn2_5
        '
        appearance265.TextHAlignAsString = "Center"
        appearance265.TextVAlignAsString = "Middle"
        Me.lblEn2_5.Appearance = appearance265
        Me.lblEn2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2_5.Location = New System.Drawing.Point(692, 87)
        Me.lblEn2_5.Name = "lblEn2_5"
        Me.lblEn2_5.Size = New System.Drawing.Size(18, 16)
        Me.lblEn2_5.TabIndex = 1499
        Me.lblEn2_5.Text = "円"
        '
        'lblEn2_6
        '
        appearance266.TextHAlignAsString = "Center"
        appearance266.TextVAlignAsString = "Middle"
        Me.lblEn2_6.Appearance = appearance266
        Me.lblEn2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2_6.Location = New System.Drawing.Point(803, 87)
        Me.lblEn2_6.Name = "lblEn2_6"
        Me.lblEn2_6.Size = New System.Drawing.Size(18, 16)
        Me.lblEn2_6.TabIndex = 1498
        Me.lblEn2_6.Text = "円"
        '
        'lblTsuki3_6
        '
        appearance267.TextHAlignAsString = "Center"
        appearance267.TextVAlignAsString = "Middle"
        Me.lblTsuki3_6.Appearance = appearance267
        Me.lblTsuki3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki3_6.Location = New System.Drawing.Point(803, 159)
        Me.lblTsuki3_6.Name = "lblTsuki3_6"
        Me.lblTsuki3_6.Size = New System.Drawing.Size(18, 16)
        Me.lblTsuki3_6.TabIndex = 1497
        Me.lblTsuki3_6.Text = "月"
        '
        'txtTogetsuTukisu6
        '
        Me.txtTogetsuTukisu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTogetsuTukisu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu6.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTogetsuTukisu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTogetsuTukisu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogetsuTukisu6.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu6.Location = New System.Drawing.Point(755, 178)
        Me.txtTogetsuTukisu6.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTogetsuTukisu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu6.Name = "txtTogetsuTukisu6"
        Me.txtTogetsuTukisu6.ReadOnly = True
        Me.txtTogetsuTukisu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTogetsuTukisu6.Size = New System.Drawing.Size(32, 22)
        Me.txtTogetsuTukisu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTogetsuTukisu6.TabIndex = 67
        Me.txtTogetsuTukisu6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTogetsuTukisu6.Value = Nothing
        '
        'lblTsuki3_5
        '
        appearance262.TextHAlignAsString = "Center"
        appearance262.TextVAlignAsString = "Middle"
        Me.lblTsuki3_5.Appearance = appearance262
        Me.lblTsuki3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki3_5.Location = New System.Drawing.Point(692, 159)
        Me.lblTsuki3_5.Name = "lblTsuki3_5"
        Me.lblTsuki3_5.Size = New System.Drawing.Size(18, 16)
        Me.lblTsuki3_5.TabIndex = 1495
        Me.lblTsuki3_5.Text = "月"
        '
        'txtTogetsuTukisu5
        '
        Me.txtTogetsuTukisu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTogetsuTukisu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu5.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTogetsuTukisu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTogetsuTukisu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogetsuTukisu5.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu5.Location = New System.Drawing.Point(644, 178)
        Me.txtTogetsuTukisu5.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTogetsuTukisu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu5.Name = "txtTogetsuTukisu5"
        Me.txtTogetsuTukisu5.ReadOnly = True
        Me.txtTogetsuTukisu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTogetsuTukisu5.Size = New System.Drawing.Size(32, 22)
        Me.txtTogetsuTukisu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTogetsuTukisu5.TabIndex = 56
        Me.txtTogetsuTukisu5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTogetsuTukisu5.Value = Nothing
        '
        'lblTsuki3_4
        '
        appearance263.TextHAlignAsString = "Center"
        appearance263.TextVAlignAsString = "Middle"
        Me.lblTsuki3_4.Appearance = appearance263
        Me.lblTsuki3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki3_4.Location = New System.Drawing.Point(581, 159)
        Me.lblTsuki3_4.Name = "lblTsuki3_4"
        Me.lblTsuki3_4.Size = New System.Drawing.Size(18, 16)
        Me.lblTsuki3_4.TabIndex = 1493
        Me.lblTsuki3_4.Text = "月"
        '
        'txtTogetsuTukisu4
        '
        Me.txtTogetsuTukisu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTogetsuTukisu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu4.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTogetsuTukisu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTogetsuTukisu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogetsuTukisu4.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu4.Location = New System.Drawing.Point(533, 178)
        Me.txtTogetsuTukisu4.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTogetsuTukisu4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu4.Name = "txtTogetsuTukisu4"
        Me.txtTogetsuTukisu4.ReadOnly = True
        Me.txtTogetsuTukisu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTogetsuTukisu4.Size = New System.Drawing.Size(32, 22)
        Me.txtTogetsuTukisu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTogetsuTukisu4.TabIndex = 43
        Me.txtTogetsuTukisu4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTogetsuTukisu4.Value = Nothing
        '
        'lblTsuki3_2
        '
        appearance218.TextHAlignAsString = "Center"
        appearance218.TextVAlignAsString = "Middle"
        Me.lblTsuki3_2.Appearance = appearance218
        Me.lblTsuki3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki3_2.Location = New System.Drawing.Point(359, 159)
        Me.lblTsuki3_2.Name = "lblTsuki3_2"
        Me.lblTsuki3_2.Size = New System.Drawing.Size(18, 16)
        Me.lblTsuki3_2.TabIndex = 1491
        Me.lblTsuki3_2.Text = "月"
        '
        'txtTogetsuTukisu2
        '
        Me.txtTogetsuTukisu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTogetsuTukisu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTogetsuTukisu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTogetsuTukisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogetsuTukisu2.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTogetsuTukisu2.Location = New System.Drawing.Point(311, 178)
        Me.txtTogetsuTukisu2.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTogetsuTukisu2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogetsuTukisu2.Name = "txtTogetsuTukisu2"
        Me.txtTogetsuTukisu2.ReadOnly = True
    End Sub

End Class
