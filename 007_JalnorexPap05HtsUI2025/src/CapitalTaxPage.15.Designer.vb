Partial Public Class frmHtsC06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '2025対応 txtShunyuwariZeigaku SPEC-641 start
    'ﾃﾞｻﾞｲﾝ
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '''
        ''' txtShunyuwariZeigaku
        ''' 
        txtShunyuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShunyuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        txtShunyuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtShunyuwariZeigaku.TabIndex = 109
        txtShunyuwariZeigaku.TabStop = False
        txtShunyuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtShunyuwariZeigaku.Value = Nothing
        '''
        ''' txtShunyuwariKazei
        ''' 
        txtShunyuwariKazei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShunyuwariKazei.CalculateValue = CType(0, Long)
        txtShunyuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        txtShunyuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShunyuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShunyuwariKazei.DisabledForeColor = System.Drawing.Color.Black
        txtShunyuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtShunyuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtShunyuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShunyuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtShunyuwariKazei.Location = New System.Drawing.Point(188, 1143)
        txtShunyuwariKazei.MaxValue = CType(99999999999, Long)
        txtShunyuwariKazei.MinValue = CType(-99999999999, Long)
        txtShunyuwariKazei.Name = "txtShunyuwariKazei"
        txtShunyuwariKazei.ReadOnly = True
        txtShunyuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShunyuwariKazei.Size = New System.Drawing.Size(108, 20)
        txtShunyuwariKazei.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtShunyuwariKazei.TabIndex = 107
        txtShunyuwariKazei.TabStop = False
        txtShunyuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtShunyuwariKazei.Value = Nothing
        '''
        ''' txtShotokuwariZeigaku
        ''' 
        txtShotokuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShotokuwariZeigaku.CalculateValue = CType(0, Long)
        txtShotokuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        txtShotokuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShotokuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShotokuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
        txtShotokuwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtShotokuwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtShotokuwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShotokuwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtShotokuwariZeigaku.Location = New System.Drawing.Point(392, 1111)
        txtShotokuwariZeigaku.MaxValue = CType(99999999999, Long)
        txtShotokuwariZeigaku.MinValue = CType(-99999999999, Long)
        txtShotokuwariZeigaku.Name = "txtShotokuwariZeigaku"
        txtShotokuwariZeigaku.ReadOnly = True
        txtShotokuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShotokuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        txtShotokuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtShotokuwariZeigaku.TabIndex = 106
        txtShotokuwariZeigaku.TabStop = False
        txtShotokuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtShotokuwariZeigaku.Value = Nothing
        '''
        ''' txtShotokuwariKazei
        ''' 
        txtShotokuwariKazei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShotokuwariKazei.CalculateValue = CType(0, Long)
        txtShotokuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        txtShotokuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShotokuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShotokuwariKazei.DisabledForeColor = System.Drawing.Color.Black
        txtShotokuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtShotokuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtShotokuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShotokuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtShotokuwariKazei.Location = New System.Drawing.Point(188, 1111)
        txtShotokuwariKazei.MaxValue = CType(99999999999, Long)
        txtShotokuwariKazei.MinValue = CType(-99999999999, Long)
        txtShotokuwariKazei.Name = "txtShotokuwariKazei"
        txtShotokuwariKazei.ReadOnly = True
        txtShotokuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShotokuwariKazei.Size = New System.Drawing.Size(108, 20)
        txtShotokuwariKazei.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtShotokuwariKazei.TabIndex = 104
        txtShotokuwariKazei.TabStop = False
        txtShotokuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtShotokuwariKazei.Value = Nothing
        '''
        ''' txtChukanShunyuGaku
        ''' 
        txtChukanShunyuGaku.BackColor = System.Drawing.Color.White
        txtChukanShunyuGaku.CalculateValue = CType(0, Long)
        txtChukanShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        txtChukanShunyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        txtChukanShunyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtChukanShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtChukanShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtChukanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtChukanShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtChukanShunyuGaku.Location = New System.Drawing.Point(392, 919)
        txtChukanShunyuGaku.MaxValue = CType(99999999999, Long)
        txtChukanShunyuGaku.MinValue = CType(-99999999999, Long)
        txtChukanShunyuGaku.Name = "txtChukanShunyuGaku"
        txtChukanShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtChukanShunyuGaku.Size = New System.Drawing.Size(108, 20)
        txtChukanShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtChukanShunyuGaku.TabIndex = 52
        txtChukanShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtChukanShunyuGaku.Value = Nothing
        '''
        ''' JalnorexLabel12
        ''' 
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        JalnorexLabel12.Appearance = Appearance1
        JalnorexLabel12.BackColorInternal = System.Drawing.Color.Transparent
        JalnorexLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        JalnorexLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLabel12.Location = New System.Drawing.Point(518, 1206)
        JalnorexLabel12.Name = "JalnorexLabel12"
        JalnorexLabel12.Size = New System.Drawing.Size(9, 9)
        JalnorexLabel12.TabIndex = 2495
        JalnorexLabel12.Text = "の"
        '''
        ''' JalnorexLabel11
        ''' 
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        JalnorexLabel11.Appearance = Appearance2
        JalnorexLabel11.BackColorInternal = System.Drawing.Color.Transparent
        JalnorexLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        JalnorexLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLabel11.Location = New System.Drawing.Point(519, 1214)
        JalnorexLabel11.Name = "JalnorexLabel11"
        JalnorexLabel11.Size = New System.Drawing.Size(9, 20)
        JalnorexLabel11.TabIndex = 2494
        JalnorexLabel11.Text = "計算"
        '''
        ''' JalnorexLabel10
        ''' 
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        JalnorexLabel10.Appearance = Appearance3
        JalnorexLabel10.BackColorInternal = System.Drawing.Color.Transparent
        JalnorexLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        JalnorexLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLabel10.Location = New System.Drawing.Point(518, 1186)
        JalnorexLabel10.Name = "JalnorexLabel10"
        JalnorexLabel10.Size = New System.Drawing.Size(9, 9)
        JalnorexLabel10.TabIndex = 2493
        JalnorexLabel10.Text = "の"
        '''
        ''' JalnorexLabel9
        ''' 
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        JalnorexLabel9.Appearance = Appearance4
        JalnorexLabel9.BackColorInternal = System.Drawing.Color.Transparent
        JalnorexLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        JalnorexLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLabel9.Location = New System.Drawing.Point(519, 1161)
        JalnorexLabel9.Name = "JalnorexLabel9"
        JalnorexLabel9.Size = New System.Drawing.Size(9, 25)
        JalnorexLabel9.TabIndex = 2492
        JalnorexLabel9.Text = vbCrLf & "場合　"
        '''
        ''' lblCaseTokyo2
        ''' 
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        lblCaseTokyo2.Appearance = Appearance5
        lblCaseTokyo2.BackColorInternal = System.Drawing.Color.Transparent
        lblCaseTokyo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblCaseTokyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblCaseTokyo2.Location = New System.Drawing.Point(519, 1196)
        lblCaseTokyo2.Name = "lblCaseTokyo2"
        lblCaseTokyo2.Size = New System.Drawing.Size(9, 12)
        lblCaseTokyo2.TabIndex = 2491
        lblCaseTokyo2.Text = "⑦"
        '''
        ''' JalnorexLine111
        ''' 
        JalnorexLine111.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine111.Location = New System.Drawing.Point(360, 945)
        JalnorexLine111.Name = "JalnorexLine111"
        JalnorexLine111.Size = New System.Drawing.Size(1, 129)
        JalnorexLine111.TabIndex = 2487
        JalnorexLine111.TabStop = False
        '''
        ''' JalnorexLine108
        ''' 
        JalnorexLine108.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine108.Location = New System.Drawing.Point(20, 884)
        JalnorexLine108.Name = "JalnorexLine108"
        JalnorexLine108.Size = New System.Drawing.Size(1, 62)
        JalnorexLine108.TabIndex = 2486
        JalnorexLine108.TabStop = False
        '''
        ''' JalnorexLine103
        ''' 
        JalnorexLine103.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine103.Location = New System.Drawing.Point(21, 913)
        JalnorexLine103.Name = "JalnorexLine103"
        JalnorexLine103.Size = New System.Drawing.Size(483, 1)
        JalnorexLine103.TabIndex = 2485
        JalnorexLine103.TabStop = False
        '''
        ''' JalnorexLine102
        ''' 
        JalnorexLine102.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine102.Location = New System.Drawing.Point(1, 817)
        JalnorexLine102.Name = "JalnorexLine102"
        JalnorexLine102.Size = New System.Drawing.Size(503, 1)
        JalnorexLine102.TabIndex = 2484
        JalnorexLine102.TabStop = False
        '''
        ''' JalnorexLine101
        ''' 
        JalnorexLine101.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine101.Location = New System.Drawing.Point(1, 817)
        JalnorexLine101.Name = "JalnorexLine101"
        JalnorexLine101.Size = New System.Drawing.Size(504, 1)
        JalnorexLine101.TabIndex = 2483
        JalnorexLine101.TabStop = False
        '''
        ''' JalnorexLine100
        ''' 
        JalnorexLine100.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine100.Location = New System.Drawing.Point(1, 884)
        JalnorexLine100.Name = "JalnorexLine100"
        JalnorexLine100.Size = New System.Drawing.Size(503, 1)
        JalnorexLine100.TabIndex = 2482
        JalnorexLine100.TabStop = False
        '''
        ''' lblChukanShunyuGaku
        ''' 
        Appearance6.TextVAlignAsString = "Middle"
        lblChukanShunyuGaku.Appearance = Appearance6
        lblChukanShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        lblChukanShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblChukanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChukanShunyuGaku.JustifyFull = True
        lblChukanShunyuGaku.Location = New System.Drawing.Point(254, 917)
        lblChukanShunyuGaku.Name = "lblChukanShunyuGaku"
        lblChukanShunyuGaku.Size = New System.Drawing.Size(130, 24)
        lblChukanShunyuGaku.TabIndex = 2478
        lblChukanShunyuGaku.Text = "収入割"
        '''
        ''' lblChukanShihonGaku
        ''' 
        Appearance7.TextVAlignAsString = "Middle"
        lblChukanShihonGaku.Appearance = Appearance7
        lblChukanShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
        lblChukanShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChukanShihonGaku.JustifyFull = True
        lblChukanShihonGaku.Location = New System.Drawing.Point(23, 917)
        lblChukanShihonGaku.Name = "lblChukanShihonGaku"
        lblChukanShihonGaku.Size = New System.Drawing.Size(109, 24)
        lblChukanShihonGaku.TabIndex = 2477
        lblChukanShihonGaku.Text = "資本割"
        '''
        ''' lblKingaku47Chukan
        ''' 
        lblKingaku47Chukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKingaku47Chukan.ForeColor = System.Drawing.SystemColors.WindowText
        lblKingaku47Chukan.IsEllipse = True
        lblKingaku47Chukan.Location = New System.Drawing.Point(3, 889)
        lblKingaku47Chukan.Name = "lblKingaku47Chukan"
        lblKingaku47Chukan.Size = New System.Drawing.Size(16, 16)
        lblKingaku47Chukan.TabIndex = 2476
        lblKingaku47Chukan.TabStop = False
        lblKingaku47Chukan.Text = "44"
        lblKingaku47Chukan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '''
        ''' lblChukan
        ''' 
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        lblChukan.Appearance = Appearance8
        lblChukan.BackColorInternal = System.Drawing.Color.Transparent
        lblChukan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        lblChukan.Location = New System.Drawing.Point(3, 906)
        lblChukan.Name = "lblChukan"
        lblChukan.Size = New System.Drawing.Size(16, 34)
        lblChukan.TabIndex = 2475
        lblChukan.Text = "の内訳"
        '''
        ''' lblChukanShotokuwariGaku
        ''' 
        Appearance9.TextVAlignAsString = "Middle"
        lblChukanShotokuwariGaku.Appearance = Appearance9
        lblChukanShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        lblChukanShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChukanShotokuwariGaku.JustifyFull = True
        lblChukanShotokuwariGaku.Location = New System.Drawing.Point(23, 887)
        lblChukanShotokuwariGaku.Name = "lblChukanShotokuwariGaku"
        lblChukanShotokuwariGaku.Size = New System.Drawing.Size(109, 24)
        lblChukanShotokuwariGaku.TabIndex = 2474
        lblChukanShotokuwariGaku.Text = "所得割"
        '''
        ''' lblChukanFukakachiGaku
        ''' 
        Appearance10.TextVAlignAsString = "Middle"
        lblChukanFukakachiGaku.Appearance = Appearance10
        lblChukanFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        lblChukanFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblChukanFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChukanFukakachiGaku.JustifyFull = True
        lblChukanFukakachiGaku.Location = New System.Drawing.Point(254, 887)
        lblChukanFukakachiGaku.Name = "lblChukanFukakachiGaku"
        lblChukanFukakachiGaku.Size = New System.Drawing.Size(130, 24)
        lblChukanFukakachiGaku.TabIndex = 2473
        lblChukanFukakachiGaku.Text = "付加価値割"
        '''
        ''' JalnorexLine99
        ''' 
        JalnorexLine99.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine99.Location = New System.Drawing.Point(1, 945)
        JalnorexLine99.Name = "JalnorexLine99"
        JalnorexLine99.Size = New System.Drawing.Size(503, 1)
        JalnorexLine99.TabIndex = 2470
        JalnorexLine99.TabStop = False
        '''
        ''' JalnorexLine98
        ''' 
        JalnorexLine98.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine98.Location = New System.Drawing.Point(1, 977)
        JalnorexLine98.Name = "JalnorexLine98"
        JalnorexLine98.Size = New System.Drawing.Size(503, 1)
        JalnorexLine98.TabIndex = 2469
        JalnorexLine98.TabStop = False
        '''
        ''' JalnorexLine97
        ''' 
        JalnorexLine97.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine97.Location = New System.Drawing.Point(21, 1009)
        JalnorexLine97.Name = "JalnorexLine97"
        JalnorexLine97.Size = New System.Drawing.Size(483, 1)
        JalnorexLine97.TabIndex = 2468
        JalnorexLine97.TabStop = False
        '''
        ''' JalnorexLine94
        ''' 
        JalnorexLine94.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine94.Location = New System.Drawing.Point(509, 1105)
        JalnorexLine94.Name = "JalnorexLine94"
        JalnorexLine94.Size = New System.Drawing.Size(316, 1)
        JalnorexLine94.TabIndex = 2467
        JalnorexLine94.TabStop = False
        '''
        ''' JalnorexLine93
        ''' 
        JalnorexLine93.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine93.Location = New System.Drawing.Point(508, 1073)
        JalnorexLine93.Name = "JalnorexLine93"
        JalnorexLine93.Size = New System.Drawing.Size(316, 1)
        JalnorexLine93.TabIndex = 2466
        JalnorexLine93.TabStop = False
        '''
        ''' JalnorexLine91
        ''' 
        JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine91.Location = New System.Drawing.Point(2, 1137)
        JalnorexLine91.Name = "JalnorexLine91"
        JalnorexLine91.Size = New System.Drawing.Size(503, 1)
        JalnorexLine91.TabIndex = 2465
        JalnorexLine91.TabStop = False
        '''
        ''' txtMikomiNofuGaku
        ''' 
        txtMikomiNofuGaku.BackColor = System.Drawing.Color.White
        txtMikomiNofuGaku.CalculateValue = CType(0, Long)
        txtMikomiNofuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        txtMikomiNofuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMikomiNofuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtMikomiNofuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtMikomiNofuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtMikomiNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtMikomiNofuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtMikomiNofuGaku.Location = New System.Drawing.Point(392, 1278)
        txtMikomiNofuGaku.MaxValue = CType(99999999999, Long)
        txtMikomiNofuGaku.MinValue = CType(-99999999999, Long)
        txtMikomiNofuGaku.Name = "txtMikomiNofuGaku"
        txtMikomiNofuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtMikomiNofuGaku.Size = New System.Drawing.Size(108, 20)
        txtMikomiNofuGaku.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtMikomiNofuGaku.TabIndex = 65
        txtMikomiNofuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtMikomiNofuGaku.Value = Nothing
        '''
        ''' txtSozeiJoyakuKoujogaku
        ''' 
        txtSozeiJoyakuKoujogaku.BackColor = System.Drawing.Color.White
        txtSozeiJoyakuKoujogaku.CalculateValue = CType(0, Long)
        txtSozeiJoyakuKoujogaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        txtSozeiJoyakuKoujogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSozeiJoyakuKoujogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtSozeiJoyakuKoujogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtSozeiJoyakuKoujogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtSozeiJoyakuKoujogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtSozeiJoyakuKoujogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtSozeiJoyakuKoujogaku.Location = New System.Drawing.Point(392, 1243)
        txtSozeiJoyakuKoujogaku.MaxValue = CType(99999999999, Long)
        txtSozeiJoyakuKoujogaku.MinValue = CType(-99999999999, Long)
        txtSozeiJoyakuKoujogaku.Name = "txtSozeiJoyakuKoujogaku"
        txtSozeiJoyakuKoujogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtSozeiJoyakuKoujogaku.Size = New System.Drawing.Size(108, 20)
        txtSozeiJoyakuKoujogaku.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtSozeiJoyakuKoujogaku.TabIndex = 64
        txtSozeiJoyakuKoujogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtSozeiJoyakuKoujogaku.Value = Nothing
        '''
        ''' txtKasoukeiriKojogaku
        ''' 
        txtKasoukeiriKojogaku.BackColor = System.Drawing.Color.White
        txtKasoukeiriKojogaku.CalculateValue = CType(0, Long)
        txtKasoukeiriKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        txtKasoukeiriKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKasoukeiriKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtKasoukeiriKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKasoukeiriKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtKasoukeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKasoukeiriKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKasoukeiriKojogaku.Location = New System.Drawing.Point(140, 1209)
        txtKasoukeiriKojogaku.MaxValue = CType(99999999999, Long)
        txtKasoukeiriKojogaku.MinValue = CType(-99999999999, Long)
        txtKasoukeiriKojogaku.Name = "txtKasoukeiriKojogaku"
        txtKasoukeiriKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKasoukeiriKojogaku.Size = New System.Drawing.Size(108, 20)
        txtKasoukeiriKojogaku.Spin = New GrapeCity.Win.Input.Spin(System.Windows.Forms.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neighbor, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        txtKasoukeiriKojogaku.TabIndex = 61
        txtKasoukeiriKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtKasoukeiriKojogaku.Value = Nothing
        '''
        ''' lblSashihikiNo
        ''' 
        lblSashihikiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSashihikiNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblSashihikiNo.IsEllipse = True
        lblSashihikiNo.Location = New System.Drawing.Point(112, 1310)
        lblSashihikiNo.Name = "lblSashihikiNo"
        lblSashihikiNo.Size = New System.Drawing.Size(20, 20)
        lblSashihikiNo.TabIndex = 2457
        lblSashihikiNo.TabStop = False
        lblSashihikiNo.Text = "62"
        lblSashihikiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '''
        ''' lblMikomiNofuGakuNo
        ''' 
        lblMikomiNofuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMikomiNofuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblMikomiNofuGakuNo.IsEllipse = True
        lblMikomiNofuGakuNo.Location = New System.Drawing.Point(364, 1278)
        lblMikomiNofuGakuNo.Name = "lblMikomiNofuGakuNo"
        lblMikomiNofuGakuNo.Size = New System.Drawing.Size(20, 20)
        lblMikomiNofuGakuNo.TabIndex = 2456
        lblMikomiNofuGakuNo.TabStop = False
        lblMikomiNofuGakuNo.Text = "61"
        lblMikomiNofuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '''
        ''' lblNofusubekiTokubetsuzeigakuNo
        ''' 
        lblNofusubekiTokubetsuzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblNofusubekiTokubetsuzeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblNofusubekiTokubetsuzeigakuNo.IsEllipse = True
        lblNofusubekiTokubetsuzeigakuNo.Location = New System.Drawing.Point(112, 1278)
        lblNofusubekiTokubetsuzeigakuNo.Name = "lblNofusubekiTokubetsuzeigakuNo"
        lblNofusubekiTokubetsuzeigakuNo.Size = New System.Drawing.Size(20, 20)
        lblNofusubekiTokubetsuzeigakuNo.TabIndex = 2455
        lblNofusubekiTokubetsuzeigakuNo.TabStop = False
        lblNofusubekiTokubetsuzeigakuNo.Text = "60"
        lblNofusubekiTokubetsuzeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

    End Sub
    'ﾃﾞｻﾞｲﾝ


    '2025対応 txtShunyuwariZeigaku SPEC-641 end

End Class
