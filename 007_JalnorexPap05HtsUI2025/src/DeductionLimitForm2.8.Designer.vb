Partial Public Class frmHtsC07x02x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTotalKokuzeiYoyugakuYokukiKurikoshigaku
        '
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(415, 749)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Name = "txtTotalKokuzeiYoyugakuYokukiKurikoshigaku"
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.TabIndex = 82
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'txtTotalYoyugakuTokiMinashigaku
        '
        Me.txtTotalYoyugakuTokiMinashigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYoyugakuTokiMinashigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalYoyugakuTokiMinashigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalYoyugakuTokiMinashigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalYoyugakuTokiMinashigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalYoyugakuTokiMinashigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYoyugakuTokiMinashigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalYoyugakuTokiMinashigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuTokiMinashigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuTokiMinashigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalYoyugakuTokiMinashigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuTokiMinashigaku.Location = New System.Drawing.Point(620, 824)
        Me.txtTotalYoyugakuTokiMinashigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYoyugakuTokiMinashigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYoyugakuTokiMinashigaku.Name = "txtTotalYoyugakuTokiMinashigaku"
        Me.txtTotalYoyugakuTokiMinashigaku.ReadOnly = True
        Me.txtTotalYoyugakuTokiMinashigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalYoyugakuTokiMinashigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalYoyugakuTokiMinashigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuTokiMinashigaku.TabIndex = 90
        Me.txtTotalYoyugakuTokiMinashigaku.TabStop = False
        Me.txtTotalYoyugakuTokiMinashigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalYoyugakuTokiMinashigaku.Value = Nothing
        '
        'txtTotalShichosonYoyugakuTokiKasangaku
        '
        Me.txtTotalShichosonYoyugakuTokiKasangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonYoyugakuTokiKasangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonYoyugakuTokiKasangaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalShichosonYoyugakuTokiKasangaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalShichosonYoyugakuTokiKasangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonYoyugakuTokiKasangaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalShichosonYoyugakuTokiKasangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuTokiKasangaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Location = New System.Drawing.Point(312, 824)
        Me.txtTotalShichosonYoyugakuTokiKasangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonYoyugakuTokiKasangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Name = "txtTotalShichosonYoyugakuTokiKasangaku"
        Me.txtTotalShichosonYoyugakuTokiKasangaku.ReadOnly = True
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuTokiKasangaku.TabIndex = 87
        Me.txtTotalShichosonYoyugakuTokiKasangaku.TabStop = False
        Me.txtTotalShichosonYoyugakuTokiKasangaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalShichosonYoyugakuTokiKasangaku.Value = Nothing
        '
        'txtTotalDofukenYoyugakuTokiKasangaku
        '
        Me.txtTotalDofukenYoyugakuTokiKasangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalDofukenYoyugakuTokiKasangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalDofukenYoyugakuTokiKasangaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalDofukenYoyugakuTokiKasangaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalDofukenYoyugakuTokiKasangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalDofukenYoyugakuTokiKasangaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalDofukenYoyugakuTokiKasangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuTokiKasangaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Location = New System.Drawing.Point(312, 786)
        Me.txtTotalDofukenYoyugakuTokiKasangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalDofukenYoyugakuTokiKasangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Name = "txtTotalDofukenYoyugakuTokiKasangaku"
        Me.txtTotalDofukenYoyugakuTokiKasangaku.ReadOnly = True
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuTokiKasangaku.TabIndex = 84
        Me.txtTotalDofukenYoyugakuTokiKasangaku.TabStop = False
        Me.txtTotalDofukenYoyugakuTokiKasangaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalDofukenYoyugakuTokiKasangaku.Value = Nothing
        '
        'txtTotalKokuzeiYoyugakuTokiKasangaku
        '
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Location = New System.Drawing.Point(312, 749)
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Name = "txtTotalKokuzeiYoyugakuTokiKasangaku"
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.ReadOnly = True
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.TabIndex = 81
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.TabStop = False
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalKokuzeiYoyugakuTokiKasangaku.Value = Nothing
        '
        'txtTotalShichosonYoyugakuZenkikurikoshigaku
        '
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(208, 824)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Name = "txtTotalShichosonYoyugakuZenkikurikoshigaku"
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.TabIndex = 86
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'lblTotalShichoson
        '
        appearance24.TextVAlignAsString = "Middle"
        Me.lblTotalShichoson.Appearance = appearance24
        Me.lblTotalShichoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalShichoson.JustifyFull = True
        Me.lblTotalShichoson.Location = New System.Drawing.Point(126, 825)
        Me.lblTotalShichoson.Name = "lblTotalShichoson"
        Me.lblTotalShichoson.Size = New System.Drawing.Size(74, 16)
        Me.lblTotalShichoson.TabIndex = 1425
        Me.lblTotalShichoson.Text = "市町村民税"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Up
        Me.JalnorexLine67.Location = New System.Drawing.Point(123, 814)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine67.TabIndex = 1424
        Me.JalnorexLine67.TabStop = False
        '
        'txtTotalDofukenYoyugakuZenkikurikoshigaku
        '
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(208, 786)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Name = "txtTotalDofukenYoyugakuZenkikurikoshigaku"
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.TabIndex = 83
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Up
        Me.JalnorexLine68.Location = New System.Drawing.Point(123, 775)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine68.TabIndex = 1423
        Me.JalnorexLine68.TabStop = False
        '
        'txtTotalKokuzeiYoyugakuZenkikurikoshigaku
        '
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(208, 749)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Name = "txtTotalKokuzeiYoyugakuZenkikurikoshigaku"
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.TabIndex = 80
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'lblTotalDofuken
        '
        appearance25.TextVAlignAsString = "Middle"
        Me.lblTotalDofuken.Appearance = appearance25
        Me.lblTotalDofuken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalDofuken.JustifyFull = True
        Me.lblTotalDofuken.Location = New System.Drawing.Point(126, 787)
        Me.lblTotalDofuken.Name = "lblTotalDofuken"
        Me.lblTotalDofuken.Size = New System.Drawing.Size(74, 16)
        Me.lblTotalDofuken.TabIndex = 1422
        Me.lblTotalDofuken.Text = "道府県民税"
        '
        'lblTotalKokuzei
        '
        appearance26.TextVAlignAsString = "Middle"
        Me.lblTotalKokuzei.Appearance = appearance26
        Me.lblTotalKokuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalKokuzei.JustifyFull = True
        Me.lblTotalKokuzei.Location = New System.Drawing.Point(126, 751)
        Me.lblTotalKokuzei.Name = "lblTotalKokuzei"
        Me.lblTotalKokuzei.Size = New System.Drawing.Size(74, 16)
        Me.lblTotalKokuzei.TabIndex = 1421
        Me.lblTotalKokuzei.Text = "国税"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Up
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 742)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine63.TabIndex = 1410
        Me.JalnorexLine63.TabStop = False
        '
        'txtKojoGendogakuOverYokukiKurikoshigaku6
        '
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Location = New System.Drawing.Point(722, 714)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Name = "txtKojoGendogakuOverYokukiKurikoshigaku6"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.TabIndex = 79
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Value = Nothing
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku6
        '
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Location = New System.Drawing.Point(415, 714)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Name = "txtShichosonYoyugakuYokukiKurikoshigaku6"
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.ReadOnly = True
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.TabIndex = 76
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.TabStop = False
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Value = Nothing
        '
        'txtDofukenYoyugakuYokukiKurikoshigaku6
        '
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Location = New System.Drawing.Point(415, 676)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Name = "txtDofukenYoyugakuYokukiKurikoshigaku6"
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.ReadOnly = True
    End Sub

End Class
