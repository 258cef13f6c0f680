Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

    '''-----------------------------------------------------------------------------
    ''' <remarks>
    ''' Windows フォーム デザイナーで必要です。
    ''' </remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtOtherShihonTukiAmbunGaku
        '
        Me.txtOtherShihonTukiAmbunGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShihonTukiAmbunGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherShihonTukiAmbunGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShihonTukiAmbunGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShihonTukiAmbunGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShihonTukiAmbunGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShihonTukiAmbunGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShihonTukiAmbunGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShihonTukiAmbunGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShihonTukiAmbunGaku.Location = New System.Drawing.Point(272, 499)
        Me.txtOtherShihonTukiAmbunGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherShihonTukiAmbunGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherShihonTukiAmbunGaku.Name = "txtOtherShihonTukiAmbunGaku"
        Me.txtOtherShihonTukiAmbunGaku.ReadOnly = True
        Me.txtOtherShihonTukiAmbunGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherShihonTukiAmbunGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherShihonTukiAmbunGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShihonTukiAmbunGaku.TabIndex = 19
        Me.txtOtherShihonTukiAmbunGaku.TabStop = False
        Me.txtOtherShihonTukiAmbunGaku.Value = Nothing
        '
        'lblOtherShihonTukiAmbunGaku2
        '
        Appearance5.TextVAlignAsString = "Top"
        Me.lblOtherShihonTukiAmbunGaku2.Appearance = Appearance5
        Me.lblOtherShihonTukiAmbunGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonTukiAmbunGaku2.JustifyPaddingLeft = 5
        Me.lblOtherShihonTukiAmbunGaku2.JustifyPaddingRight = 5
        Me.lblOtherShihonTukiAmbunGaku2.Location = New System.Drawing.Point(104, 515)
        Me.lblOtherShihonTukiAmbunGaku2.Name = "lblOtherShihonTukiAmbunGaku2"
        Me.lblOtherShihonTukiAmbunGaku2.Size = New System.Drawing.Size(48, 16)
        Me.lblOtherShihonTukiAmbunGaku2.TabIndex = 78
        Me.lblOtherShihonTukiAmbunGaku2.Text = "(10)×" & Global.Microsoft.VisualBasic.ChrW(12288)
        '
        'lblOtherShihonTukiAmbunGaku1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Top"
        Me.lblOtherShihonTukiAmbunGaku1.Appearance = Appearance6
        Me.lblOtherShihonTukiAmbunGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonTukiAmbunGaku1.JustifyFull = True
        Me.lblOtherShihonTukiAmbunGaku1.JustifyPaddingLeft = 5
        Me.lblOtherShihonTukiAmbunGaku1.JustifyPaddingRight = 5
        Me.lblOtherShihonTukiAmbunGaku1.Location = New System.Drawing.Point(21, 489)
        Me.lblOtherShihonTukiAmbunGaku1.Name = "lblOtherShihonTukiAmbunGaku1"
        Me.lblOtherShihonTukiAmbunGaku1.Size = New System.Drawing.Size(230, 16)
        Me.lblOtherShihonTukiAmbunGaku1.TabIndex = 77
        Me.lblOtherShihonTukiAmbunGaku1.Text = "同上の月数換算額"
        '
        'txtOtherShihonGaku
        '
        Me.txtOtherShihonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShihonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShihonGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherShihonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShihonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShihonGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShihonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShihonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShihonGaku.Location = New System.Drawing.Point(272, 441)
        Me.txtOtherShihonGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherShihonGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherShihonGaku.Name = "txtOtherShihonGaku"
        Me.txtOtherShihonGaku.ReadOnly = True
        Me.txtOtherShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherShihonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherShihonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShihonGaku.TabIndex = 16
        Me.txtOtherShihonGaku.TabStop = False
        Me.txtOtherShihonGaku.Value = Nothing
        '
        'lblOtherShihonGakuNo10
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblOtherShihonGakuNo10.Appearance = Appearance16
        Me.lblOtherShihonGakuNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonGakuNo10.Location = New System.Drawing.Point(252, 428)
        Me.lblOtherShihonGakuNo10.Name = "lblOtherShihonGakuNo10"
        Me.lblOtherShihonGakuNo10.Size = New System.Drawing.Size(18, 48)
        Me.lblOtherShihonGakuNo10.TabIndex = 73
        Me.lblOtherShihonGakuNo10.Text = "10"
        '
        'lblOtherShishutsumaeShotokuPercentGaku3
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblOtherShishutsumaeShotokuPercentGaku3.Appearance = Appearance17
        Me.lblOtherShishutsumaeShotokuPercentGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShishutsumaeShotokuPercentGaku3.JustifyPaddingLeft = 1
        Me.lblOtherShishutsumaeShotokuPercentGaku3.JustifyPaddingRight = 1
        Me.lblOtherShishutsumaeShotokuPercentGaku3.Location = New System.Drawing.Point(122, 404)
        Me.lblOtherShishutsumaeShotokuPercentGaku3.Name = "lblOtherShishutsumaeShotokuPercentGaku3"
        Me.lblOtherShishutsumaeShotokuPercentGaku3.Size = New System.Drawing.Size(26, 14)
        Me.lblOtherShishutsumaeShotokuPercentGaku3.TabIndex = 61
        Me.lblOtherShishutsumaeShotokuPercentGaku3.Text = "100"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(116, 401)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(38, 1)
        Me.JalnorexLine36.TabIndex = 60
        Me.JalnorexLine36.TabStop = False
        '
        'txtOtherShishutsumaeShotokuPercentGaku
        '
        Me.txtOtherShishutsumaeShotokuPercentGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShishutsumaeShotokuPercentGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShishutsumaeShotokuPercentGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherShishutsumaeShotokuPercentGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShishutsumaeShotokuPercentGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShishutsumaeShotokuPercentGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShishutsumaeShotokuPercentGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShishutsumaeShotokuPercentGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShishutsumaeShotokuPercentGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShishutsumaeShotokuPercentGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShishutsumaeShotokuPercentGaku.Location = New System.Drawing.Point(272, 388)
        Me.txtOtherShishutsumaeShotokuPercentGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherShishutsumaeShotokuPercentGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherShishutsumaeShotokuPercentGaku.Name = "txtOtherShishutsumaeShotokuPercentGaku"
        Me.txtOtherShishutsumaeShotokuPercentGaku.ReadOnly = True
        Me.txtOtherShishutsumaeShotokuPercentGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherShishutsumaeShotokuPercentGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherShishutsumaeShotokuPercentGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShishutsumaeShotokuPercentGaku.TabIndex = 15
        Me.txtOtherShishutsumaeShotokuPercentGaku.TabStop = False
        Me.txtOtherShishutsumaeShotokuPercentGaku.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(21, 422)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine26.TabIndex = 887
        Me.JalnorexLine26.TabStop = False
        '
        'lblOtherShishutsumaeShotokuPercentGaku1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblOtherShishutsumaeShotokuPercentGaku1.Appearance = Appearance18
        Me.lblOtherShishutsumaeShotokuPercentGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShishutsumaeShotokuPercentGaku1.JustifyFull = True
        Me.lblOtherShishutsumaeShotokuPercentGaku1.JustifyPaddingLeft = 5
        Me.lblOtherShishutsumaeShotokuPercentGaku1.JustifyPaddingRight = 5
        Me.lblOtherShishutsumaeShotokuPercentGaku1.Location = New System.Drawing.Point(21, 380)
        Me.lblOtherShishutsumaeShotokuPercentGaku1.Name = "lblOtherShishutsumaeShotokuPercentGaku1"
        Me.lblOtherShishutsumaeShotokuPercentGaku1.Size = New System.Drawing.Size(230, 40)
        Me.lblOtherShishutsumaeShotokuPercentGaku1.TabIndex = 68
        Me.lblOtherShishutsumaeShotokuPercentGaku1.Text = "同上の　　　相当額"
        '
        'lblOtherShishutsumaeShotokuPercentGakuNo9
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblOtherShishutsumaeShotokuPercentGakuNo9.Appearance = Appearance19
        Me.lblOtherShishutsumaeShotokuPercentGakuNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShishutsumaeShotokuPercentGakuNo9.Location = New System.Drawing.Point(252, 378)
        Me.lblOtherShishutsumaeShotokuPercentGakuNo9.Name = "lblOtherShishutsumaeShotokuPercentGakuNo9"
        Me.lblOtherShishutsumaeShotokuPercentGakuNo9.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherShishutsumaeShotokuPercentGakuNo9.TabIndex = 69
        Me.lblOtherShishutsumaeShotokuPercentGakuNo9.Text = "9"
        '
        'lblOtherShishutsumaeShotokuGaku3
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblOtherShishutsumaeShotokuGaku3.Appearance = Appearance20
        Me.lblOtherShishutsumaeShotokuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShishutsumaeShotokuGaku3.JustifyPaddingLeft = 5
        Me.lblOtherShishutsumaeShotokuGaku3.JustifyPaddingRight = 5
        Me.lblOtherShishutsumaeShotokuGaku3.Location = New System.Drawing.Point(21, 357)
        Me.lblOtherShishutsumaeShotokuGaku3.Name = "lblOtherShishutsumaeShotokuGaku3"
        Me.lblOtherShishutsumaeShotokuGaku3.Size = New System.Drawing.Size(230, 13)
        Me.lblOtherShishutsumaeShotokuGaku3.TabIndex = 66
        Me.lblOtherShishutsumaeShotokuGaku3.Text = "(マイナスの場合は0)"
        '
        'txtOtherShishutsumaeShotokuGaku
        '
        Me.txtOtherShishutsumaeShotokuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShishutsumaeShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShishutsumaeShotokuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherShishutsumaeShotokuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShishutsumaeShotokuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShishutsumaeShotokuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShishutsumaeShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShishutsumaeShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShishutsumaeShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShishutsumaeShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShishutsumaeShotokuGaku.Location = New System.Drawing.Point(272, 340)
        Me.txtOtherShishutsumaeShotokuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherShishutsumaeShotokuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherShishutsumaeShotokuGaku.Name = "txtOtherShishutsumaeShotokuGaku"
        Me.txtOtherShishutsumaeShotokuGaku.ReadOnly = True
        Me.txtOtherShishutsumaeShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherShishutsumaeShotokuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherShishutsumaeShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShishutsumaeShotokuGaku.TabIndex = 14
        Me.txtOtherShishutsumaeShotokuGaku.TabStop = False
        Me.txtOtherShishutsumaeShotokuGaku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(21, 375)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine25.TabIndex = 881
        Me.JalnorexLine25.TabStop = False
        '
        'lblOtherShishutsumaeShotokuGaku2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblOtherShishutsumaeShotokuGaku2.Appearance = Appearance21
        Me.lblOtherShishutsumaeShotokuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShishutsumaeShotokuGaku2.JustifyPaddingLeft = 5
        Me.lblOtherShishutsumaeShotokuGaku2.JustifyPaddingRight = 5
        Me.lblOtherShishutsumaeShotokuGaku2.Location = New System.Drawing.Point(21, 345)
        Me.lblOtherShishutsumaeShotokuGaku2.Name = "lblOtherShishutsumaeShotokuGaku2"
        Me.lblOtherShishutsumaeShotokuGaku2.Size = New System.Drawing.Size(230, 13)
        Me.lblOtherShishutsumaeShotokuGaku2.TabIndex = 65
        Me.lblOtherShishutsumaeShotokuGaku2.Text = "(6)＋(7)"
        '
        'lblOtherShishutsumaeShotokuGaku1
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblOtherShishutsumaeShotokuGaku1.Appearance = Appearance22
        Me.lblOtherShishutsumaeShotokuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShishutsumaeShotokuGaku1.JustifyFull = True
        Me.lblOtherShishutsumaeShotokuGaku1.JustifyPaddingLeft = 5
        Me.lblOtherShishutsumaeShotokuGaku1.JustifyPaddingRight = 5
        Me.lblOtherShishutsumaeShotokuGaku1.Location = New System.Drawing.Point(21, 332)
        Me.lblOtherShishutsumaeShotokuGaku1.Name = "lblOtherShishutsumaeShotokuGaku1"
        Me.lblOtherShishutsumaeShotokuGaku1.Size = New System.Drawing.Size(230, 14)
        Me.lblOtherShishutsumaeShotokuGaku1.TabIndex = 64
        Me.lblOtherShishutsumaeShotokuGaku1.Text = "寄附金支出前所得金額"
        '
        'lblOtherShishutsumaeShotokuGakuNo8
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblOtherShishutsumaeShotokuGakuNo8.Appearance = Appearance23
        Me.lblOtherShishutsumaeShotokuGakuNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShishutsumaeShotokuGakuNo8.Location = New System.Drawing.Point(252, 330)
        Me.lblOtherShishutsumaeShotokuGakuNo8.Name = "lblOtherShishutsumaeShotokuGakuNo8"
        Me.lblOtherShishutsumaeShotokuGakuNo8.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherShishutsumaeShotokuGakuNo8.TabIndex = 67
        Me.lblOtherShishutsumaeShotokuGakuNo8.Text = "8"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(21, 326)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine24.TabIndex = 875
        Me.JalnorexLine24.TabStop = False
        '
        'lblOtherShotokuKariTotal2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblOtherShotokuKariTotal2.Appearance = Appearance24
        Me.lblOtherShotokuKariTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShotokuKariTotal2.JustifyPaddingLeft = 5
        Me.lblOtherShotokuKariTotal2.JustifyPaddingRight = 5
        Me.lblOtherShotokuKariTotal2.Location = New System.Drawing.Point(21, 302)
        Me.lblOtherShotokuKariTotal2.Name = "lblOtherShotokuKariTotal2"
        Me.lblOtherShotokuKariTotal2.Size = New System.Drawing.Size(230, 20)
        Me.lblOtherShotokuKariTotal2.TabIndex = 62
        Me.lblOtherShotokuKariTotal2.Text = "(別表四「26の①」)"
        '
        'lblOtherShotokuKariTotal1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblOtherShotokuKariTotal1.Appearance = Appearance1
        Me.lblOtherShotokuKariTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShotokuKariTotal1.JustifyFull = True
        Me.lblOtherShotokuKariTotal1.JustifyPaddingLeft = 5
        Me.lblOtherShotokuKariTotal1.JustifyPaddingRight = 5
        Me.lblOtherShotokuKariTotal1.Location = New System.Drawing.Point(21, 284)
        Me.lblOtherShotokuKariTotal1.Name = "lblOtherShotokuKariTotal1"
        Me.lblOtherShotokuKariTotal1.Size = New System.Drawing.Size(230, 20)
        Me.lblOtherShotokuKariTotal1.TabIndex = 61
        Me.lblOtherShotokuKariTotal1.Text = "所得金額仮計"
        '
        'lblOtherShotokuKariTotalNo7
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblOtherShotokuKariTotalNo7.Appearance = Appearance2
        Me.lblOtherShotokuKariTotalNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShotokuKariTotalNo7.Location = New System.Drawing.Point(252, 282)
        Me.lblOtherShotokuKariTotalNo7.Name = "lblOtherShotokuKariTotalNo7"
        Me.lblOtherShotokuKariTotalNo7.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherShotokuKariTotalNo7.TabIndex = 63
        Me.lblOtherShotokuKariTotalNo7.Text = "7"
        '
        'CurrencyLabel2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.CurrencyLabel2.Appearance = Appearance3
        Me.CurrencyLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CurrencyLabel2.Location = New System.Drawing.Point(801, 35)
        Me.CurrencyLabel2.Name = "lblEn2"
        Me.CurrencyLabel2.Size = New System.Drawing.Size(18, 15)
        Me.CurrencyLabel2.TabIndex = 855
        Me.CurrencyLabel2.Text = "円"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(448, 136)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(371, 1)
        Me.JalnorexLine22.TabIndex = 860
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(448, 187)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(371, 1)
        Me.JalnorexLine23.TabIndex = 864
        Me.JalnorexLine23.TabStop = False
        '
        'lblKoekiOtherKifuGakuNo24
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKoekiOtherKifuGakuNo24.Appearance = Appearance4
        Me.lblKoekiOtherKifuGakuNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiOtherKifuGakuNo24.Location = New System.Drawing.Point(661, 137)
        Me.lblKoekiOtherKifuGakuNo24.Name = "lblKoekiOtherKifuGakuNo24"
        Me.lblKoekiOtherKifuGakuNo24.Size = New System.Drawing.Size(18, 50)
        Me.lblKoekiOtherKifuGakuNo24.TabIndex = 865
        Me.lblKoekiOtherKifuGakuNo24.Text = "27"
        '
        'lblKoekiKifuGakuTotal2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKoekiKifuGakuTotal2.Appearance = Appearance10
        Me.lblKoekiKifuGakuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKifuGakuTotal2.JustifyPaddingLeft = 5
        Me.lblKoekiKifuGakuTotal2.JustifyPaddingRight = 5
        Me.lblKoekiKifuGakuTotal2.Location = New System.Drawing.Point(448, 213)
        Me.lblKoekiKifuGakuTotal2.Name = "lblKoekiKifuGakuTotal2"
        Me.lblKoekiKifuGakuTotal2.Size = New System.Drawing.Size(212, 25)
        Me.lblKoekiKifuGakuTotal2.TabIndex = 874
        Me.lblKoekiKifuGakuTotal2.Text = "(25)+(26)+(27)"
        '
        'lblKoekiKifuGakuTotal1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKoekiKifuGakuTotal1.Appearance = Appearance11
        Me.lblKoekiKifuGakuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKifuGakuTotal1.JustifyPaddingLeft = 5
        Me.lblKoekiKifuGakuTotal1.JustifyPaddingRight = 5
        Me.lblKoekiKifuGakuTotal1.Location = New System.Drawing.Point(448, 190)
        Me.lblKoekiKifuGakuTotal1.Name = "lblKoekiKifuGakuTotal1"
        Me.lblKoekiKifuGakuTotal1.Size = New System.Drawing.Size(212, 25)
        Me.lblKoekiKifuGakuTotal1.TabIndex = 873
        Me.lblKoekiKifuGakuTotal1.Text = "計"
        '
        'txtKoekiKifuGakuTotal
        '
        Me.txtKoekiKifuGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiKifuGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiKifuGakuTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoekiKifuGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoekiKifuGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiKifuGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoekiKifuGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiKifuGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiKifuGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiKifuGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiKifuGakuTotal.Location = New System.Drawing.Point(681, 204)
        Me.txtKoekiKifuGakuTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKoekiKifuGakuTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKoekiKifuGakuTotal.Name = "txtKoekiKifuGakuTotal"
        Me.txtKoekiKifuGakuTotal.ReadOnly = True
        Me.txtKoekiKifuGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoekiKifuGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiKifuGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiKifuGakuTotal.TabIndex = 29
        Me.txtKoekiKifuGakuTotal.TabStop = False
        Me.txtKoekiKifuGakuTotal.Value = Nothing
        '
        'lblKoekiKifuGakuTotalNo25
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKoekiKifuGakuTotalNo25.Appearance = Appearance12
        Me.lblKoekiKifuGakuTotalNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKifuGakuTotalNo25.Location = New System.Drawing.Point(661, 188)
        Me.lblKoekiKifuGakuTotalNo25.Name = "lblKoekiKifuGakuTotalNo25"
        Me.lblKoekiKifuGakuTotalNo25.Size = New System.Drawing.Size(18, 50)
        Me.lblKoekiKifuGakuTotalNo25.TabIndex = 869
        Me.lblKoekiKifuGakuTotalNo25.Text = "28"
        '
        'txtKoekiOtherKifuGaku
        '
        Me.txtKoekiOtherKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiOtherKifuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoekiOtherKifuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoekiOtherKifuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiOtherKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiOtherKifuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoekiOtherKifuGaku.Location = New System.Drawing.Point(681, 153)
        Me.txtKoekiOtherKifuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoekiOtherKifuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoekiOtherKifuGaku.Name = "txtKoekiOtherKifuGaku"
        Me.txtKoekiOtherKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoekiOtherKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiOtherKifuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiOtherKifuGaku.TabIndex = 9
        Me.txtKoekiOtherKifuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoekiOtherKifuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKoekiOtherKifuGaku.Value = Nothing
        '
        'lblKoekiOtherKifuGaku
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKoekiOtherKifuGaku.Appearance = Appearance13
        Me.lblKoekiOtherKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiOtherKifuGaku.JustifyFull = True
        Me.lblKoekiOtherKifuGaku.JustifyPaddingLeft = 5
        Me.lblKoekiOtherKifuGaku.JustifyPaddingRight = 5
        Me.lblKoekiOtherKifuGaku.Location = New System.Drawing.Point(448, 137)
        Me.lblKoekiOtherKifuGaku.Name = "lblKoekiOtherKifuGaku"
        Me.lblKoekiOtherKifuGaku.Size = New System.Drawing.Size(212, 50)
        Me.lblKoekiOtherKifuGaku.TabIndex = 866
        Me.lblKoekiOtherKifuGaku.Text = "その他の寄附金額"
        '
        'txtKoekiRishiKuriireGaku
        '
        Me.txtKoekiRishiKuriireGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiRishiKuriireGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    End Sub

End Class
