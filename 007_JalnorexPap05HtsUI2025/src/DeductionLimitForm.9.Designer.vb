Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x03

    Inherits frmHtsTreePageBase


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Me_Appearance1652 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Me_Appearance1653 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Me_Appearance1654 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Me_Appearance1655 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Me_Appearance1656 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Me_Appearance1657 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTokiKokuzeiYoyugakuZenkikurikoshigaku
        '
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(211, 1345)
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Name = "txtTokiKokuzeiYoyugakuZenkikurikoshigaku"
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.TabIndex = 115
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'lblTokiSubTotal2
        '
        Me_Appearance1652.TextHAlignAsString = "Center"
        Me_Appearance1652.TextVAlignAsString = "Bottom"
        Me.lblTokiSubTotal2.Appearance = Me_Appearance1652
        Me.lblTokiSubTotal2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSubTotal2.Location = New System.Drawing.Point(126, 1461)
        Me.lblTokiSubTotal2.Name = "lblTokiSubTotal2"
        Me.lblTokiSubTotal2.Size = New System.Drawing.Size(56, 26)
        Me.lblTokiSubTotal2.TabIndex = 1201
        Me.lblTokiSubTotal2.Text = "(34)＋(35)＋(36)"
        '
        'lblTokiSubTotal1
        '
        Me_Appearance1653.TextHAlignAsString = "Center"
        Me_Appearance1653.TextVAlignAsString = "Bottom"
        Me.lblTokiSubTotal1.Appearance = Me_Appearance1653
        Me.lblTokiSubTotal1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSubTotal1.JustifyFull = True
        Me.lblTokiSubTotal1.Location = New System.Drawing.Point(147, 1449)
        Me.lblTokiSubTotal1.Name = "lblTokiSubTotal1"
        Me.lblTokiSubTotal1.Size = New System.Drawing.Size(19, 14)
        Me.lblTokiSubTotal1.TabIndex = 1200
        Me.lblTokiSubTotal1.Text = "計"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(125, 1447)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine57.TabIndex = 1198
        Me.JalnorexLine57.TabStop = False
        '
        'txtTokiKojoGendogakuOverYokukiKurikoshigaku
        '
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Location = New System.Drawing.Point(724, 1464)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Name = "txtTokiKojoGendogakuOverYokukiKurikoshigaku"
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.ReadOnly = True
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.TabIndex = 130
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.TabStop = False
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Value = Nothing
        '
        'lblSoto10
        '
        Me_Appearance1654.TextHAlignAsString = "Center"
        Me_Appearance1654.TextVAlignAsString = "Middle"
        Me.lblSoto10.Appearance = Me_Appearance1654
        Me.lblSoto10.AutoSize = True
        Me.lblSoto10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoto10.Location = New System.Drawing.Point(622, 1384)
        Me.lblSoto10.Name = "lblSoto10"
        Me.lblSoto10.Size = New System.Drawing.Size(17, 14)
        Me.lblSoto10.TabIndex = 1196
        Me.lblSoto10.Text = "外"
        '
        'txtTokiShichosonYoyugakuYokukiKurikoshigaku
        '
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 1424)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Name = "txtTokiShichosonYoyugakuYokukiKurikoshigaku"
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.TabIndex = 123
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'txtTokiDofukenYoyugakuYokukiKurikoshigaku
        '
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 1385)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Name = "txtTokiDofukenYoyugakuYokukiKurikoshigaku"
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.TabIndex = 120
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'txtTokiKokuzeiYoyugakuYokukiKurikoshigaku
        '
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 1345)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Name = "txtTokiKokuzeiYoyugakuYokukiKurikoshigaku"
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.TabIndex = 117
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'lblShichoson8
        '
        Me_Appearance1655.TextHAlignAsString = "Center"
        Me_Appearance1655.TextVAlignAsString = "Bottom"
        Me.lblShichoson8.Appearance = Me_Appearance1655
        Me.lblShichoson8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson8.JustifyFull = True
        Me.lblShichoson8.Location = New System.Drawing.Point(127, 1419)
        Me.lblShichoson8.Name = "lblShichoson8"
        Me.lblShichoson8.Size = New System.Drawing.Size(55, 16)
        Me.lblShichoson8.TabIndex = 1192
        Me.lblShichoson8.Text = "市町村民税"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.Location = New System.Drawing.Point(125, 1408)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine58.TabIndex = 1191
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(125, 1369)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine60.TabIndex = 1190
        Me.JalnorexLine60.TabStop = False
        '
        'lblDofuken8
        '
        Me_Appearance1656.TextHAlignAsString = "Center"
        Me_Appearance1656.TextVAlignAsString = "Bottom"
        Me.lblDofuken8.Appearance = Me_Appearance1656
        Me.lblDofuken8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken8.JustifyFull = True
        Me.lblDofuken8.Location = New System.Drawing.Point(127, 1381)
        Me.lblDofuken8.Name = "lblDofuken8"
        Me.lblDofuken8.Size = New System.Drawing.Size(55, 16)
        Me.lblDofuken8.TabIndex = 1189
        Me.lblDofuken8.Text = "道府県民税"
        '
        'lblKokuzei8
        '
        Me_Appearance1657.TextHAlignAsString = "Center"
        Me_Appearance1657.TextVAlignAsString = "Bottom"
        Me.lblKokuzei8.Appearance = Me_Appearance1657
        Me.lblKokuzei8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei8.JustifyFull = True
        Me.lblKokuzei8.Location = New System.Drawing.Point(127, 1343)
        Me.lblKokuzei8.Name = "lblKokuzei8"
        Me.lblKokuzei8.Size = New System.Drawing.Size(55, 16)
        Me.lblKokuzei8.TabIndex = 1188
        Me.lblKokuzei8.Text = "国税"
        '
        'txtTotalYoyugakuTokiShiyogaku
        '
        Me.txtTotalYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalYoyugakuTokiShiyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTotalYoyugakuTokiShiyogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTotalYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(622, 1302)
        Me.txtTotalYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYoyugakuTokiShiyogaku.Name = "txtTotalYoyugakuTokiShiyogaku"
        Me.txtTotalYoyugakuTokiShiyogaku.ReadOnly = True
        Me.txtTotalYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuTokiShiyogaku.TabIndex = 113
        Me.txtTotalYoyugakuTokiShiyogaku.TabStop = False
        Me.txtTotalYoyugakuTokiShiyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTotalYoyugakuTokiShiyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTotalYoyugakuTokiShiyogaku.Value = Nothing
        '
        'txtTotalYoyugakuZenkikurikoshigaku
        '
        Me.txtTotalYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalYoyugakuZenkikurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTotalYoyugakuZenkikurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTotalYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(520, 1302)
        Me.txtTotalYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYoyugakuZenkikurikoshigaku.Name = "txtTotalYoyugakuZenkikurikoshigaku"
        Me.txtTotalYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTotalYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuZenkikurikoshigaku.TabIndex = 111
        Me.txtTotalYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTotalYoyugakuZenkikurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTotalYoyugakuZenkikurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTotalYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'txtTotalYoyugakuTokiShiyogakuSoto
        '
        Me.txtTotalYoyugakuTokiShiyogakuSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYoyugakuTokiShiyogakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalYoyugakuTokiShiyogakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTotalYoyugakuTokiShiyogakuSoto.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalYoyugakuTokiShiyogakuSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYoyugakuTokiShiyogakuSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalYoyugakuTokiShiyogakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuTokiShiyogakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Location = New System.Drawing.Point(622, 1275)
        Me.txtTotalYoyugakuTokiShiyogakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYoyugakuTokiShiyogakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Name = "txtTotalYoyugakuTokiShiyogakuSoto"
        Me.txtTotalYoyugakuTokiShiyogakuSoto.ReadOnly = True
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuTokiShiyogakuSoto.TabIndex = 112
        Me.txtTotalYoyugakuTokiShiyogakuSoto.TabStop = False
        Me.txtTotalYoyugakuTokiShiyogakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTotalYoyugakuTokiShiyogakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTotalYoyugakuTokiShiyogakuSoto.Value = Nothing
        '
        'txtTotalSubYoyugakuYokukiKurikoshigaku
        '
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 1302)
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Name = "txtTotalSubYoyugakuYokukiKurikoshigaku"
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.TabIndex = 110
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTotalSubYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'txtTotalSubYoyugakuTokiShiyogaku
        '
        Me.txtTotalSubYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalSubYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalSubYoyugakuTokiShiyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTotalSubYoyugakuTokiShiyogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Static]
        Me.txtTotalSubYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalSubYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalSubYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalSubYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalSubYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalSubYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalSubYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalSubYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(314, 1302)
        Me.txtTotalSubYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalSubYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalSubYoyugakuTokiShiyogaku.Name = "txtTotalSubYoyugakuTokiShiyogaku"
    End Sub
End Class
