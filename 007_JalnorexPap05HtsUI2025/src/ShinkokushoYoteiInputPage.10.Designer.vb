Partial Public Class frmHtsY20x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.Size = New System.Drawing.Size(244, 1)
        Me.JalnorexLine68.TabIndex = 2111
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(2, 812)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(244, 1)
        Me.JalnorexLine63.TabIndex = 2110
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 666)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(236, 1)
        Me.JalnorexLine62.TabIndex = 2109
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(421, 967)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine60.TabIndex = 2108
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(421, 933)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine59.TabIndex = 2107
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(421, 901)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine57.TabIndex = 2106
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(421, 868)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine56.TabIndex = 2105
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(421, 835)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine55.TabIndex = 2104
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(421, 802)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine54.TabIndex = 2103
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(421, 769)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine53.TabIndex = 2102
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(421, 734)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine51.TabIndex = 2101
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(421, 699)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine50.TabIndex = 2100
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(421, 663)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 338)
        Me.JalnorexLine49.TabIndex = 2099
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(227, 965)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(156, 1)
        Me.JalnorexLine47.TabIndex = 2097
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(232, 924)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine45.TabIndex = 2096
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(232, 886)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine42.TabIndex = 2095
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(231, 848)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine41.TabIndex = 2094
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(232, 812)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine40.TabIndex = 2093
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(232, 666)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine39.TabIndex = 2092
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(0, 633)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(236, 1)
        Me.JalnorexLine38.TabIndex = 2091
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(232, 633)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine36.TabIndex = 2090
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(203, 528)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 473)
        Me.JalnorexLine35.TabIndex = 2089
        Me.JalnorexLine35.TabStop = False
        '
        'lblYen3
        '
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(365, 535)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 11)
        Me.lblYen3.TabIndex = 2088
        Me.lblYen3.Text = "円"
        '
        'txtShitoHitokuKin
        '
        Me.txtShitoHitokuKin.BackColor = System.Drawing.Color.White
        Me.txtShitoHitokuKin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShitoHitokuKin.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtShitoHitokuKin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShitoHitokuKin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShitoHitokuKin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuKin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitoHitokuKin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuKin.Location = New System.Drawing.Point(236, 551)
        Me.txtShitoHitokuKin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShitoHitokuKin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShitoHitokuKin.Name = "txtShitoHitokuKin"
        Me.txtShitoHitokuKin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShitoHitokuKin.Size = New System.Drawing.Size(128, 21)
        Me.txtShitoHitokuKin.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuKin.TabIndex = 31
        Me.txtShitoHitokuKin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShitoHitokuKin.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(382, 484)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 517)
        Me.JalnorexLine34.TabIndex = 2086
        Me.JalnorexLine34.TabStop = False
        '
        'lblYen4
        '
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(802, 638)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 11)
        Me.lblYen4.TabIndex = 2085
        Me.lblYen4.Text = "円"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(656, 634)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 29)
        Me.JalnorexLine33.TabIndex = 2084
        Me.JalnorexLine33.TabStop = False
        '
        'txtHo15Jo4
        '
        Me.txtHo15Jo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHo15Jo4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHo15Jo4.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHo15Jo4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHo15Jo4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHo15Jo4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHo15Jo4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHo15Jo4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHo15Jo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHo15Jo4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHo15Jo4.Location = New System.Drawing.Point(663, 637)
        Me.txtHo15Jo4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHo15Jo4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHo15Jo4.Name = "txtHo15Jo4"
        Me.txtHo15Jo4.ReadOnly = True
        Me.txtHo15Jo4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHo15Jo4.Size = New System.Drawing.Size(137, 21)
        Me.txtHo15Jo4.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHo15Jo4.TabIndex = 2008
        Me.txtHo15Jo4.TabStop = False
        Me.txtHo15Jo4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHo15Jo4.Value = Nothing
        '
        'lblHo15Jo4
        '
        Me.lblHo15Jo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo15Jo4.Location = New System.Drawing.Point(389, 640)
        Me.lblHo15Jo4.Name = "lblHo15Jo4"
        Me.lblHo15Jo4.Size = New System.Drawing.Size(264, 16)
        Me.lblHo15Jo4.TabIndex = 2082
        Me.lblHo15Jo4.Text = "法第15条の4の徴収猶予を受けようとする税額"
        '
        'lblShinkokuKikan
        '
        Me.lblShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKikan.JustifyFull = True
        Me.lblShinkokuKikan.Location = New System.Drawing.Point(392, 498)
        Me.lblShinkokuKikan.Name = "lblShinkokuKikan"
        Me.lblShinkokuKikan.Size = New System.Drawing.Size(144, 16)
        Me.lblShinkokuKikan.TabIndex = 2038
        Me.lblShinkokuKikan.Text = "この申告の期間"
        '
        'txtJugyoshaSuTotal
        '
        Me.txtJugyoshaSuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJugyoshaSuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaSuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtJugyoshaSuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJugyoshaSuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJugyoshaSuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJugyoshaSuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "0", "")
        Me.txtJugyoshaSuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaSuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaSuTotal.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "0", "")
        Me.txtJugyoshaSuTotal.Location = New System.Drawing.Point(688, 458)
        Me.txtJugyoshaSuTotal.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtJugyoshaSuTotal.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtJugyoshaSuTotal.Name = "txtJugyoshaSuTotal"
        Me.txtJugyoshaSuTotal.ReadOnly = True
        Me.txtJugyoshaSuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtJugyoshaSuTotal.Size = New System.Drawing.Size(104, 21)
        Me.txtJugyoshaSuTotal.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaSuTotal.TabIndex = 2009
        Me.txtJugyoshaSuTotal.TabStop = False
        Me.txtJugyoshaSuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJugyoshaSuTotal.Value = Nothing
        '
        'lblJugyoshaSuTotal
        '
        Me.lblJugyoshaSuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJugyoshaSuTotal.Location = New System.Drawing.Point(256, 460)
        Me.lblJugyoshaSuTotal.Name = "lblJugyoshaSuTotal"
        Me.lblJugyoshaSuTotal.Size = New System.Drawing.Size(144, 16)
        Me.lblJugyoshaSuTotal.TabIndex = 2036
        Me.lblJugyoshaSuTotal.Text = "合　　　　　　計"
        '
        'lblNo8
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance9
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(638, 458)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(18, 24)
        Me.lblNo8.TabIndex = 2035
        Me.lblNo8.Text = "⑧"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(632, 454)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 29)
        Me.JalnorexLine32.TabIndex = 2034
        Me.JalnorexLine32.TabStop = False
        '
        'lblJimushoShozaichi
        '
        Me.lblJimushoShozaichi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimushoShozaichi.Location = New System.Drawing.Point(320, 372)
        Me.lblJimushoShozaichi.Name = "lblJimushoShozaichi"
        Me.lblJimushoShozaichi.Size = New System.Drawing.Size(248, 16)
        Me.lblJimushoShozaichi.TabIndex = 2031
        Me.lblJimushoShozaichi.Text = "事務所、事業所又は寮等の所在地"
        '
        'lblJimushoMeisho
        '
        Me.lblJimushoMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimushoMeisho.Location = New System.Drawing.Point(72, 372)
        Me.lblJimushoMeisho.Name = "lblJimushoMeisho"
        Me.lblJimushoMeisho.Size = New System.Drawing.Size(72, 16)
        Me.lblJimushoMeisho.TabIndex = 2030
        Me.lblJimushoMeisho.Text = "名　　称"
        '
        'lblShozaiJimusho
        '
        Me.lblShozaiJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozaiJimusho.Location = New System.Drawing.Point(168, 350)
        Me.lblShozaiJimusho.Name = "lblShozaiJimusho"
        Me.lblShozaiJimusho.Size = New System.Drawing.Size(392, 16)
        Me.lblShozaiJimusho.TabIndex = 2029
        Me.lblShozaiJimusho.Text = "当該市町村内に所在する事務所、事業所又は寮等"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(664, 344)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 138)
        Me.JalnorexLine30.TabIndex = 2028
        Me.JalnorexLine30.TabStop = False
        '
        'lblNin1
        '
        Me.lblNin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNin1.Location = New System.Drawing.Point(803, 395)
        Me.lblNin1.Name = "lblNin1"
        Me.lblNin1.Size = New System.Drawing.Size(16, 14)
        Me.lblNin1.TabIndex = 2027
        Me.lblNin1.Text = "人"
        '
        'lblYen2
        '
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(800, 40)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 16)
        Me.lblYen2.TabIndex = 2026
        Me.lblYen2.Text = "円"
        '
        'lblJugyoshaSu3
        '
        Me.lblJugyoshaSu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJugyoshaSu3.JustifyFull = True
        Me.lblJugyoshaSu3.Location = New System.Drawing.Point(680, 377)
        Me.lblJugyoshaSu3.Name = "lblJugyoshaSu3"
        Me.lblJugyoshaSu3.Size = New System.Drawing.Size(128, 15)
        Me.lblJugyoshaSu3.TabIndex = 2025
        Me.lblJugyoshaSu3.Text = "用いる従業者数"
        '
        'lblJugyoshaSu2
        '
        Me.lblJugyoshaSu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJugyoshaSu2.Location = New System.Drawing.Point(680, 362)
        Me.lblJugyoshaSu2.Name = "lblJugyoshaSu2"
        Me.lblJugyoshaSu2.Size = New System.Drawing.Size(128, 15)
        Me.lblJugyoshaSu2.TabIndex = 2024
        Me.lblJugyoshaSu2.Text = "割の税率適用区分に"
        '
        'lblJugyoshaSu1
        '
        Me.lblJugyoshaSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJugyoshaSu1.Location = New System.Drawing.Point(680, 348)
        Me.lblJugyoshaSu1.Name = "lblJugyoshaSu1"
        Me.lblJugyoshaSu1.Size = New System.Drawing.Size(128, 15)
        Me.lblJugyoshaSu1.TabIndex = 2023
        Me.lblJugyoshaSu1.Text = "当該市町村分の均等"
        '
        'lblTsuki
        '
        Me.lblTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(790, 226)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(24, 16)
        Me.lblTsuki.TabIndex = 2022
        Me.lblTsuki.Text = "月"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(784, 212)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 44)
        Me.JalnorexLine29.TabIndex = 2021
        Me.JalnorexLine29.TabStop = False
        '
        'txtNofuShichosonZei
        '
        Me.txtNofuShichosonZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichosonZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuShichosonZei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofuShichosonZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuShichosonZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichosonZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuShichosonZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuShichosonZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuShichosonZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuShichosonZei.Location = New System.Drawing.Point(632, 312)
        Me.txtNofuShichosonZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuShichosonZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuShichosonZei.Name = "txtNofuShichosonZei"
        Me.txtNofuShichosonZei.ReadOnly = True
        Me.txtNofuShichosonZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNofuShichosonZei.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuShichosonZei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuShichosonZei.TabIndex = 2010
        Me.txtNofuShichosonZei.TabStop = False
        Me.txtNofuShichosonZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNofuShichosonZei.Value = Nothing
        '
        'linBunsu
        '
        Me.linBunsu.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linBunsu.Location = New System.Drawing.Point(295, 278)
        Me.linBunsu.Name = "linBunsu"
        Me.linBunsu.Size = New System.Drawing.Size(32, 1)
        Me.linBunsu.TabIndex = 2019
        Me.linBunsu.TabStop = False
        '
        'lblBunbo2
        '
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblBunbo2.Appearance = Appearance126
        Me.lblBunbo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunbo2.Location = New System.Drawing.Point(300, 280)
        Me.lblBunbo2.Name = "lblBunbo2"
        Me.lblBunbo2.Size = New System.Drawing.Size(24, 17)
        Me.lblBunbo2.TabIndex = 2018
        Me.lblBunbo2.Text = "12"
        '
        'lblBunshi2
        '
        Appearance127.TextHAlignAsString = "Center"
        Appearance127.TextVAlignAsString = "Middle"
        Me.lblBunshi2.Appearance = Appearance127
        Me.lblBunshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunshi2.Location = New System.Drawing.Point(300, 262)
        Me.lblBunshi2.Name = "lblBunshi2"
        Me.lblBunshi2.Size = New System.Drawing.Size(24, 16)
        Me.lblBunshi2.TabIndex = 2017
        Me.lblBunshi2.Text = "⑤"
        '
        'lblShiki2
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblShiki2.Appearance = Appearance38
        Me.lblShiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiki2.JustifyPaddingLeft = 10
        Me.lblShiki2.Location = New System.Drawing.Point(228, 268)
        Me.lblShiki2.Name = "lblShiki2"
        Me.lblShiki2.Size = New System.Drawing.Size(56, 26)
        Me.lblShiki2.TabIndex = 2015
        Me.lblShiki2.Text = "円　×"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(40, 213)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 88)
        Me.JalnorexLine25.TabIndex = 2014
        Me.JalnorexLine25.TabStop = False
        '
        'lblZeigaku
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = Appearance7
        Me.lblZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku.JustifyPaddingLeft = 150
        Me.lblZeigaku.JustifyPaddingRight = 150
        Me.lblZeigaku.Location = New System.Drawing.Point(576, 8)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(240, 24)
        Me.lblZeigaku.TabIndex = 2011
        Me.lblZeigaku.Text = "税      額"
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(230, 528)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 473)
        Me.JalnorexLine82.TabIndex = 1868
        Me.JalnorexLine82.TabStop = False
        '
        'txtJimushoShozaichi2
        '
        Me.txtJimushoShozaichi2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoShozaichi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoShozaichi2.HighlightText = True
        Me.txtJimushoShozaichi2.Location = New System.Drawing.Point(232, 428)
        Me.txtJimushoShozaichi2.MaxLength = 80
        Me.txtJimushoShozaichi2.Name = "txtJimushoShozaichi2"
        Me.txtJimushoShozaichi2.ReadOnly = True
        Me.txtJimushoShozaichi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtJimushoShozaichi2.Size = New System.Drawing.Size(416, 21)
        Me.txtJimushoShozaichi2.TabIndex = 28
        Me.txtJimushoShozaichi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(385, 633)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(440, 1)
        Me.JalnorexLine84.TabIndex = 1875
        Me.JalnorexLine84.TabStop = False
        '
        'txtJimushoMeisho2
        '
        Me.txtJimushoMeisho2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoMeisho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoMeisho2.HighlightText = True
        Me.txtJimushoMeisho2.Location = New System.Drawing.Point(16, 428)
        Me.txtJimushoMeisho2.MaxLength = 80
        Me.txtJimushoMeisho2.Name = "txtJimushoMeisho2"
        Me.txtJimushoMeisho2.ReadOnly = True
    End Sub


End Class
