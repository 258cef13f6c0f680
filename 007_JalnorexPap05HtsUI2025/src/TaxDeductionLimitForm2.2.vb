Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

''' <summary>
''' 別表十(八)の画面クラスです
''' </summary>
Partial Public Class frmHtsB10x08
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 画面項目を初期化する
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.Location = New System.Drawing.Point(441, 95)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(373, 1)
        Me.JalnorexLine64.TabIndex = 2049
        Me.JalnorexLine64.TabStop = False
        '
        'lblShahoSonkinGakuCalc1
        '
        Me.lblShahoSonkinGakuCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinGakuCalc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShahoSonkinGakuCalc1.IsVertical = True
        Me.lblShahoSonkinGakuCalc1.Location = New System.Drawing.Point(408, 49)
        Me.lblShahoSonkinGakuCalc1.Name = "lblShahoSonkinGakuCalc1"
        Me.lblShahoSonkinGakuCalc1.Size = New System.Drawing.Size(16, 140)
        Me.lblShahoSonkinGakuCalc1.TabIndex = 2048
        Me.lblShahoSonkinGakuCalc1.TabStop = False
        Me.lblShahoSonkinGakuCalc1.Text = "損　金　算　入　額"
        Me.lblShahoSonkinGakuCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 517)
        Me.JalnorexLine2.TabIndex = 2047
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine52.LineWidth = 2
        Me.JalnorexLine52.Location = New System.Drawing.Point(813, 2)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(2, 517)
        Me.JalnorexLine52.TabIndex = 2045
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 236)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine14.TabIndex = 1961
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 189)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine8.TabIndex = 1925
        Me.JalnorexLine8.TabStop = False
        '
        'lblShahoSonkinLimitGakuCalc
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShahoSonkinLimitGakuCalc.Appearance = Appearance6
        Me.lblShahoSonkinLimitGakuCalc.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoSonkinLimitGakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinLimitGakuCalc.JustifyFull = True
        Me.lblShahoSonkinLimitGakuCalc.JustifyPaddingLeft = 255
        Me.lblShahoSonkinLimitGakuCalc.JustifyPaddingRight = 255
        Me.lblShahoSonkinLimitGakuCalc.Location = New System.Drawing.Point(1, 189)
        Me.lblShahoSonkinLimitGakuCalc.Name = "lblShahoSonkinLimitGakuCalc"
        Me.lblShahoSonkinLimitGakuCalc.Size = New System.Drawing.Size(813, 48)
        Me.lblShahoSonkinLimitGakuCalc.TabIndex = 1960
        Me.lblShahoSonkinLimitGakuCalc.Text = "損金算入限度額の計算"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(815, 2)
        Me.JalnorexLine1.TabIndex = 2046
        Me.JalnorexLine1.TabStop = False
        '
        'txtSonkinKeihiTotalGaku
        '
        Me.txtSonkinKeihiTotalGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihiTotalGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinKeihiTotalGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditString
        Me.txtSonkinKeihiTotalGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinKeihiTotalGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihiTotalGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinKeihiTotalGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihiTotalGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihiTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinKeihiTotalGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihiTotalGaku.Location = New System.Drawing.Point(674, 485)
        Me.txtSonkinKeihiTotalGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinKeihiTotalGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinKeihiTotalGaku.Name = "txtSonkinKeihiTotalGaku"
        Me.txtSonkinKeihiTotalGaku.ReadOnly = True
        Me.txtSonkinKeihiTotalGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinKeihiTotalGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinKeihiTotalGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihiTotalGaku.TabIndex = 0
        Me.txtSonkinKeihiTotalGaku.TabStop = False
        Me.txtSonkinKeihiTotalGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonkinKeihiTotalGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonkinKeihiTotalGaku.Value = Nothing
        '
        'lblSonkinKeihiTotalGaku3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihiTotalGaku3.Appearance = Appearance7
        Me.lblSonkinKeihiTotalGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihiTotalGaku3.Location = New System.Drawing.Point(647, 473)
        Me.lblSonkinKeihiTotalGaku3.Name = "lblSonkinKeihiTotalGaku3"
        Me.lblSonkinKeihiTotalGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinKeihiTotalGaku3.TabIndex = 2043
        Me.lblSonkinKeihiTotalGaku3.Text = "16"
        '
        'lblSonkinKeihiTotalGaku2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Top"
        Me.lblSonkinKeihiTotalGaku2.Appearance = Appearance10
        Me.lblSonkinKeihiTotalGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinKeihiTotalGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihiTotalGaku2.JustifyPaddingLeft = 5
        Me.lblSonkinKeihiTotalGaku2.JustifyPaddingRight = 5
        Me.lblSonkinKeihiTotalGaku2.Location = New System.Drawing.Point(409, 496)
        Me.lblSonkinKeihiTotalGaku2.Name = "lblSonkinKeihiTotalGaku2"
        Me.lblSonkinKeihiTotalGaku2.Size = New System.Drawing.Size(237, 23)
        Me.lblSonkinKeihiTotalGaku2.TabIndex = 2042
        Me.lblSonkinKeihiTotalGaku2.Text = "(12)＋(13)＋(14)＋(15)"
        '
        'lblSonkinKeihiTotalGaku1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblSonkinKeihiTotalGaku1.Appearance = Appearance11
        Me.lblSonkinKeihiTotalGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinKeihiTotalGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihiTotalGaku1.Location = New System.Drawing.Point(409, 473)
        Me.lblSonkinKeihiTotalGaku1.Name = "lblSonkinKeihiTotalGaku1"
        Me.lblSonkinKeihiTotalGaku1.Size = New System.Drawing.Size(237, 23)
        Me.lblSonkinKeihiTotalGaku1.TabIndex = 2041
        Me.lblSonkinKeihiTotalGaku1.Text = "計"
        '
        'txtSonkinKeihi4000OverGaku
        '
        Me.txtSonkinKeihi4000OverGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihi4000OverGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinKeihi4000OverGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditString
        Me.txtSonkinKeihi4000OverGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinKeihi4000OverGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihi4000OverGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinKeihi4000OverGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihi4000OverGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihi4000OverGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinKeihi4000OverGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihi4000OverGaku.Location = New System.Drawing.Point(674, 438)
        Me.txtSonkinKeihi4000OverGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinKeihi4000OverGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinKeihi4000OverGaku.Name = "txtSonkinKeihi4000OverGaku"
        Me.txtSonkinKeihi4000OverGaku.ReadOnly = True
        Me.txtSonkinKeihi4000OverGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinKeihi4000OverGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinKeihi4000OverGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihi4000OverGaku.TabIndex = 0
        Me.txtSonkinKeihi4000OverGaku.TabStop = False
        Me.txtSonkinKeihi4000OverGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonkinKeihi4000OverGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonkinKeihi4000OverGaku.Value = Nothing
        '
        'lblSonkinKeihi4000OverGaku4
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi4000OverGaku4.Appearance = Appearance8
        Me.lblSonkinKeihi4000OverGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi4000OverGaku4.Location = New System.Drawing.Point(647, 426)
        Me.lblSonkinKeihi4000OverGaku4.Name = "lblSonkinKeihi4000OverGaku4"
        Me.lblSonkinKeihi4000OverGaku4.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinKeihi4000OverGaku4.TabIndex = 2039
        Me.lblSonkinKeihi4000OverGaku4.Text = "15"
        '
        'lblSonkinKeihi4000OverGaku3
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi4000OverGaku3.Appearance = Appearance9
        Me.lblSonkinKeihi4000OverGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi4000OverGaku3.Location = New System.Drawing.Point(540, 451)
        Me.lblSonkinKeihi4000OverGaku3.Name = "lblSonkinKeihi4000OverGaku3"
        Me.lblSonkinKeihi4000OverGaku3.Size = New System.Drawing.Size(30, 16)
        Me.lblSonkinKeihi4000OverGaku3.TabIndex = 2038
        Me.lblSonkinKeihi4000OverGaku3.Text = "100"
        '
        'lblSonkinKeihi4000OverGaku2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi4000OverGaku2.Appearance = Appearance1
        Me.lblSonkinKeihi4000OverGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi4000OverGaku2.Location = New System.Drawing.Point(540, 430)
        Me.lblSonkinKeihi4000OverGaku2.Name = "lblSonkinKeihi4000OverGaku2"
        Me.lblSonkinKeihi4000OverGaku2.Size = New System.Drawing.Size(30, 16)
        Me.lblSonkinKeihi4000OverGaku2.TabIndex = 2037
        Me.lblSonkinKeihi4000OverGaku2.Text = "57"
        '
        'linSonkinKeihi4000OverGaku
        '
        Me.linSonkinKeihi4000OverGaku.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linSonkinKeihi4000OverGaku.Location = New System.Drawing.Point(540, 448)
        Me.linSonkinKeihi4000OverGaku.Name = "linSonkinKeihi4000OverGaku"
        Me.linSonkinKeihi4000OverGaku.Size = New System.Drawing.Size(28, 1)
        Me.linSonkinKeihi4000OverGaku.TabIndex = 2036
        Me.linSonkinKeihi4000OverGaku.TabStop = False
        '
        'lblSonkinKeihi4000OverGaku1
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi4000OverGaku1.Appearance = Appearance2
        Me.lblSonkinKeihi4000OverGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinKeihi4000OverGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi4000OverGaku1.Location = New System.Drawing.Point(409, 426)
        Me.lblSonkinKeihi4000OverGaku1.Name = "lblSonkinKeihi4000OverGaku1"
        Me.lblSonkinKeihi4000OverGaku1.Size = New System.Drawing.Size(118, 46)
        Me.lblSonkinKeihi4000OverGaku1.TabIndex = 2035
        Me.lblSonkinKeihi4000OverGaku1.Text = "(10)　×"
        '
        'txtSonkinKeihi3000OverGaku
        '
        Me.txtSonkinKeihi3000OverGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihi3000OverGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinKeihi3000OverGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditString
        Me.txtSonkinKeihi3000OverGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinKeihi3000OverGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihi3000OverGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinKeihi3000OverGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihi3000OverGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihi3000OverGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinKeihi3000OverGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihi3000OverGaku.Location = New System.Drawing.Point(674, 391)
        Me.txtSonkinKeihi3000OverGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinKeihi3000OverGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinKeihi3000OverGaku.Name = "txtSonkinKeihi3000OverGaku"
        Me.txtSonkinKeihi3000OverGaku.ReadOnly = True
        Me.txtSonkinKeihi3000OverGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinKeihi3000OverGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinKeihi3000OverGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihi3000OverGaku.TabIndex = 0
        Me.txtSonkinKeihi3000OverGaku.TabStop = False
        Me.txtSonkinKeihi3000OverGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonkinKeihi3000OverGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonkinKeihi3000OverGaku.Value = Nothing
        '
        'lblSonkinKeihi3000OverGaku4
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi3000OverGaku4.Appearance = Appearance19
        Me.lblSonkinKeihi3000OverGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi3000OverGaku4.Location = New System.Drawing.Point(647, 379)
        Me.lblSonkinKeihi3000OverGaku4.Name = "lblSonkinKeihi3000OverGaku4"
        Me.lblSonkinKeihi3000OverGaku4.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinKeihi3000OverGaku4.TabIndex = 2033
        Me.lblSonkinKeihi3000OverGaku4.Text = "14"
        '
        'lblSonkinKeihi3000OverGaku3
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi3000OverGaku3.Appearance = Appearance20
        Me.lblSonkinKeihi3000OverGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi3000OverGaku3.Location = New System.Drawing.Point(540, 404)
        Me.lblSonkinKeihi3000OverGaku3.Name = "lblSonkinKeihi3000OverGaku3"
        Me.lblSonkinKeihi3000OverGaku3.Size = New System.Drawing.Size(30, 16)
        Me.lblSonkinKeihi3000OverGaku3.TabIndex = 2032
        Me.lblSonkinKeihi3000OverGaku3.Text = "100"
        '
        'linSonkinKeihi3000OverGaku
        '
        Me.linSonkinKeihi3000OverGaku.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linSonkinKeihi3000OverGaku.Location = New System.Drawing.Point(540, 401)
        Me.linSonkinKeihi3000OverGaku.Name = "linSonkinKeihi3000OverGaku"
        Me.linSonkinKeihi3000OverGaku.Size = New System.Drawing.Size(28, 1)
        Me.linSonkinKeihi3000OverGaku.TabIndex = 2031
        Me.linSonkinKeihi3000OverGaku.TabStop = False
        '
        'lblSonkinKeihi3000OverGaku2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi3000OverGaku2.Appearance = Appearance21
        Me.lblSonkinKeihi3000OverGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi3000OverGaku2.Location = New System.Drawing.Point(540, 383)
        Me.lblSonkinKeihi3000OverGaku2.Name = "lblSonkinKeihi3000OverGaku2"
        Me.lblSonkinKeihi3000OverGaku2.Size = New System.Drawing.Size(30, 16)
        Me.lblSonkinKeihi3000OverGaku2.TabIndex = 2030
        Me.lblSonkinKeihi3000OverGaku2.Text = "62"
        '
        'lblSonkinKeihi3000OverGaku1
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi3000OverGaku1.Appearance = Appearance18
        Me.lblSonkinKeihi3000OverGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinKeihi3000OverGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi3000OverGaku1.Location = New System.Drawing.Point(409, 379)
        Me.lblSonkinKeihi3000OverGaku1.Name = "lblSonkinKeihi3000OverGaku1"
        Me.lblSonkinKeihi3000OverGaku1.Size = New System.Drawing.Size(118, 46)
        Me.lblSonkinKeihi3000OverGaku1.TabIndex = 2029
        Me.lblSonkinKeihi3000OverGaku1.Text = "(9)　×"
        '
        'txtSonkinKeihi2500OverGaku
        '
        Me.txtSonkinKeihi2500OverGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihi2500OverGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinKeihi2500OverGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditString
        Me.txtSonkinKeihi2500OverGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinKeihi2500OverGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihi2500OverGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinKeihi2500OverGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihi2500OverGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihi2500OverGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinKeihi2500OverGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihi2500OverGaku.Location = New System.Drawing.Point(674, 344)
        Me.txtSonkinKeihi2500OverGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinKeihi2500OverGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinKeihi2500OverGaku.Name = "txtSonkinKeihi2500OverGaku"
        Me.txtSonkinKeihi2500OverGaku.ReadOnly = True
        Me.txtSonkinKeihi2500OverGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinKeihi2500OverGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinKeihi2500OverGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihi2500OverGaku.TabIndex = 0
        Me.txtSonkinKeihi2500OverGaku.TabStop = False
        Me.txtSonkinKeihi2500OverGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonkinKeihi2500OverGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonkinKeihi2500OverGaku.Value = Nothing
        '
        'lblSonkinKeihi2500OverGaku4
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi2500OverGaku4.Appearance = Appearance12
        Me.lblSonkinKeihi2500OverGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi2500OverGaku4.Location = New System.Drawing.Point(647, 332)
        Me.lblSonkinKeihi2500OverGaku4.Name = "lblSonkinKeihi2500OverGaku4"
        Me.lblSonkinKeihi2500OverGaku4.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinKeihi2500OverGaku4.TabIndex = 2027
        Me.lblSonkinKeihi2500OverGaku4.Text = "13"
        '
        'lblSonkinKeihi2500OverGaku3
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi2500OverGaku3.Appearance = Appearance13
        Me.lblSonkinKeihi2500OverGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi2500OverGaku3.Location = New System.Drawing.Point(540, 357)
        Me.lblSonkinKeihi2500OverGaku3.Name = "lblSonkinKeihi2500OverGaku3"
        Me.lblSonkinKeihi2500OverGaku3.Size = New System.Drawing.Size(30, 16)
        Me.lblSonkinKeihi2500OverGaku3.TabIndex = 2026
        Me.lblSonkinKeihi2500OverGaku3.Text = "100"
        '
        'lblSonkinKeihi2500OverGaku2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi2500OverGaku2.Appearance = Appearance3
        Me.lblSonkinKeihi2500OverGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi2500OverGaku2.Location = New System.Drawing.Point(540, 336)
        Me.lblSonkinKeihi2500OverGaku2.Name = "lblSonkinKeihi2500OverGaku2"
        Me.lblSonkinKeihi2500OverGaku2.Size = New System.Drawing.Size(30, 16)
        Me.lblSonkinKeihi2500OverGaku2.TabIndex = 2025
        Me.lblSonkinKeihi2500OverGaku2.Text = "70"
        '
        'linSonkinKeihi2500OverGaku
        '
        Me.linSonkinKeihi2500OverGaku.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linSonkinKeihi2500OverGaku.Location = New System.Drawing.Point(540, 354)
        Me.linSonkinKeihi2500OverGaku.Name = "linSonkinKeihi2500OverGaku"
        Me.linSonkinKeihi2500OverGaku.Size = New System.Drawing.Size(28, 1)
        Me.linSonkinKeihi2500OverGaku.TabIndex = 2024
        Me.linSonkinKeihi2500OverGaku.TabStop = False
        '
        'lblSonkinKeihi2500OverGaku1
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi2500OverGaku1.Appearance = Appearance4
        Me.lblSonkinKeihi2500OverGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinKeihi2500OverGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi2500OverGaku1.Location = New System.Drawing.Point(409, 332)
        Me.lblSonkinKeihi2500OverGaku1.Name = "lblSonkinKeihi2500OverGaku1"
        Me.lblSonkinKeihi2500OverGaku1.Size = New System.Drawing.Size(118, 46)
        Me.lblSonkinKeihi2500OverGaku1.TabIndex = 2023
        Me.lblSonkinKeihi2500OverGaku1.Text = "(8)　×"
        '
        'lblYen4
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance5
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(797, 285)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(18, 15)
        Me.lblYen4.TabIndex = 2022
        Me.lblYen4.Text = "円"
        '
        'txtSonkinKeihi2500Gaku
        '
        Me.txtSonkinKeihi2500Gaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihi2500Gaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinKeihi2500Gaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditString
        Me.txtSonkinKeihi2500Gaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinKeihi2500Gaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinKeihi2500Gaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinKeihi2500Gaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihi2500Gaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihi2500Gaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinKeihi2500Gaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinKeihi2500Gaku.Location = New System.Drawing.Point(674, 300)
        Me.txtSonkinKeihi2500Gaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinKeihi2500Gaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinKeihi2500Gaku.Name = "txtSonkinKeihi2500Gaku"
        Me.txtSonkinKeihi2500Gaku.ReadOnly = True
        Me.txtSonkinKeihi2500Gaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinKeihi2500Gaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinKeihi2500Gaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinKeihi2500Gaku.TabIndex = 0
        Me.txtSonkinKeihi2500Gaku.TabStop = False
        Me.txtSonkinKeihi2500Gaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonkinKeihi2500Gaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonkinKeihi2500Gaku.Value = Nothing
        '
        'lblSonkinKeihi2500Gaku4
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi2500Gaku4.Appearance = Appearance14
        Me.lblSonkinKeihi2500Gaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi2500Gaku4.Location = New System.Drawing.Point(647, 284)
        Me.lblSonkinKeihi2500Gaku4.Name = "lblSonkinKeihi2500Gaku4"
        Me.lblSonkinKeihi2500Gaku4.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinKeihi2500Gaku4.TabIndex = 2020
        Me.lblSonkinKeihi2500Gaku4.Text = "12"
        '
        'lblSonkinKeihi2500Gaku3
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi2500Gaku3.Appearance = Appearance15
        Me.lblSonkinKeihi2500Gaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi2500Gaku3.Location = New System.Drawing.Point(540, 309)
        Me.lblSonkinKeihi2500Gaku3.Name = "lblSonkinKeihi2500Gaku3"
        Me.lblSonkinKeihi2500Gaku3.Size = New System.Drawing.Size(30, 16)
        Me.lblSonkinKeihi2500Gaku3.TabIndex = 2019
        Me.lblSonkinKeihi2500Gaku3.Text = "100"
        '
        'lblSonkinKeihi2500Gaku2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi2500Gaku2.Appearance = Appearance16
        Me.lblSonkinKeihi2500Gaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi2500Gaku2.Location = New System.Drawing.Point(540, 288)
        Me.lblSonkinKeihi2500Gaku2.Name = "lblSonkinKeihi2500Gaku2"
        Me.lblSonkinKeihi2500Gaku2.Size = New System.Drawing.Size(30, 16)
        Me.lblSonkinKeihi2500Gaku2.TabIndex = 2018
        Me.lblSonkinKeihi2500Gaku2.Text = "62"
    End Sub

End Class
