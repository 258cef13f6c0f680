Partial Class frmHtsC06x05x02x02
    Inherits frmHtsTreePageBase

    'デザイナーのサポートに必要なメソッドです。
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine46.TabIndex = 997
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine45.Location = New System.Drawing.Point(443, 501)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine45.TabIndex = 996
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine44.Location = New System.Drawing.Point(443, 471)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine44.TabIndex = 995
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine43.Location = New System.Drawing.Point(443, 441)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine43.TabIndex = 994
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine42.Location = New System.Drawing.Point(443, 411)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine42.TabIndex = 993
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine41.Location = New System.Drawing.Point(443, 381)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine41.TabIndex = 992
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine40.Location = New System.Drawing.Point(443, 351)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine40.TabIndex = 991
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine39.Location = New System.Drawing.Point(413, 321)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 359)
        Me.JalnorexLine39.TabIndex = 990
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine38.Location = New System.Drawing.Point(443, 321)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 240)
        Me.JalnorexLine38.TabIndex = 989
        Me.JalnorexLine38.TabStop = False
        '
        'txtForeignKimatsuJugyoshaTotal
        '
        Me.txtForeignKimatsuJugyoshaTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignKimatsuJugyoshaTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtForeignKimatsuJugyoshaTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignKimatsuJugyoshaTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKimatsuJugyoshaTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignKimatsuJugyoshaTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "0", "")
        Me.txtForeignKimatsuJugyoshaTotal.Location = New System.Drawing.Point(710, 258)
        Me.txtForeignKimatsuJugyoshaTotal.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtForeignKimatsuJugyoshaTotal.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignKimatsuJugyoshaTotal.Name = "txtForeignKimatsuJugyoshaTotal"
        Me.txtForeignKimatsuJugyoshaTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtForeignKimatsuJugyoshaTotal.Size = New System.Drawing.Size(80, 21)
        Me.txtForeignKimatsuJugyoshaTotal.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStep.Small, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKimatsuJugyoshaTotal.TabIndex = 8
        Me.txtForeignKimatsuJugyoshaTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignKimatsuJugyoshaTotal.Value = Nothing
        '
        'txtForeignKimatsuJugyosha
        '
        Me.txtForeignKimatsuJugyosha.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignKimatsuJugyosha.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtForeignKimatsuJugyosha.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignKimatsuJugyosha.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKimatsuJugyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignKimatsuJugyosha.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "0", "")
        Me.txtForeignKimatsuJugyosha.Location = New System.Drawing.Point(710, 229)
        Me.txtForeignKimatsuJugyosha.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtForeignKimatsuJugyosha.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignKimatsuJugyosha.Name = "txtForeignKimatsuJugyosha"
        Me.txtForeignKimatsuJugyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtForeignKimatsuJugyosha.Size = New System.Drawing.Size(80, 21)
        Me.txtForeignKimatsuJugyosha.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStep.Small, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKimatsuJugyosha.TabIndex = 7
        Me.txtForeignKimatsuJugyosha.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignKimatsuJugyosha.Value = Nothing
        '
        'lblGaiHito
        '
        Me.lblGaiHito.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGaiHito.Location = New System.Drawing.Point(795, 226)
        Me.lblGaiHito.Name = "lblGaiHito"
        Me.lblGaiHito.Size = New System.Drawing.Size(16, 14)
        Me.lblGaiHito.TabIndex = 986
        Me.lblGaiHito.Text = "人"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine37.Location = New System.Drawing.Point(43, 321)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 359)
        Me.JalnorexLine37.TabIndex = 985
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine36.Location = New System.Drawing.Point(43, 651)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine36.TabIndex = 984
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine35.Location = New System.Drawing.Point(43, 621)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine35.TabIndex = 983
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine34.Location = New System.Drawing.Point(3, 591)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine34.TabIndex = 982
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine33.Location = New System.Drawing.Point(43, 561)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(770, 1)
        Me.JalnorexLine33.TabIndex = 981
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine32.Location = New System.Drawing.Point(43, 531)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine32.TabIndex = 980
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine31.Location = New System.Drawing.Point(3, 501)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine31.TabIndex = 979
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine30.Location = New System.Drawing.Point(43, 471)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine30.TabIndex = 978
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine20.Location = New System.Drawing.Point(43, 441)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine20.TabIndex = 977
        Me.JalnorexLine20.TabStop = False
        '
        'lblHikazeiHoshuTotalGaku
        '
        Me.lblHikazeiHoshuTotalGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType( _
            190, Byte), Integer))
        Me.lblHikazeiHoshuTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiHoshuTotalGaku.Location = New System.Drawing.Point(8, 301)
        Me.lblHikazeiHoshuTotalGaku.Name = "lblHikazeiHoshuTotalGaku"
        Me.lblHikazeiHoshuTotalGaku.Size = New System.Drawing.Size(300, 18)
        Me.lblHikazeiHoshuTotalGaku.TabIndex = 124
        Me.lblHikazeiHoshuTotalGaku.Text = "３．非課税事業に係る報酬給与額等の計算"
        '
        'lblNo16
        '
        Me.lblNo16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.Location = New System.Drawing.Point(254, 419)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(20, 16)
        Me.lblNo16.TabIndex = 121
        Me.lblNo16.Text = "⑯"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine19.Location = New System.Drawing.Point(3, 411)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine19.TabIndex = 111
        Me.JalnorexLine19.TabStop = False
        '
        'lblNo14
        '
        Me.lblNo14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(254, 359)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(20, 16)
        Me.lblNo14.TabIndex = 105
        Me.lblNo14.Text = "⑭"
        '
        'lblNo15
        '
        Me.lblNo15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.Location = New System.Drawing.Point(254, 389)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.Size = New System.Drawing.Size(20, 16)
        Me.lblNo15.TabIndex = 104
        Me.lblNo15.Text = "⑮"
        '
        'lblNo25
        '
        Me.lblNo25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.Location = New System.Drawing.Point(656, 331)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(20, 14)
        Me.lblNo25.TabIndex = 103
        Me.lblNo25.Text = "25"
        '
        'lblNo27
        '
        Me.lblNo27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo27.Location = New System.Drawing.Point(656, 391)
        Me.lblNo27.Name = "lblNo27"
        Me.lblNo27.Size = New System.Drawing.Size(20, 12)
        Me.lblNo27.TabIndex = 102
        Me.lblNo27.Text = "27"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine21.Location = New System.Drawing.Point(679, 321)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 240)
        Me.JalnorexLine21.TabIndex = 98
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine23.Location = New System.Drawing.Point(411, 321)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 359)
        Me.JalnorexLine23.TabIndex = 96
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine24.Location = New System.Drawing.Point(280, 322)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 358)
        Me.JalnorexLine24.TabIndex = 95
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine26.Location = New System.Drawing.Point(43, 381)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine26.TabIndex = 93
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine27.Location = New System.Drawing.Point(43, 351)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine27.TabIndex = 92
        Me.JalnorexLine27.TabStop = False
        '
        'gpbGaiFukaKeisanHou
        '
        Me.gpbGaiFukaKeisanHou.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.gpbGaiFukaKeisanHou.Controls.Add(Me.optForeignCalcMethodKbnJugyo)
        Me.gpbGaiFukaKeisanHou.Controls.Add(Me.optForeignCalcMethodKbnKbn)
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbGaiFukaKeisanHou.HeaderAppearance = appearance1
        Me.gpbGaiFukaKeisanHou.Location = New System.Drawing.Point(92, 142)
        Me.gpbGaiFukaKeisanHou.Name = "gpbGaiFukaKeisanHou"
        Me.gpbGaiFukaKeisanHou.Size = New System.Drawing.Size(156, 20)
        Me.gpbGaiFukaKeisanHou.TabIndex = 1
        '
        'optForeignCalcMethodKbnJugyo
        '
        Me.optForeignCalcMethodKbnJugyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.optForeignCalcMethodKbnJugyo.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optForeignCalcMethodKbnJugyo.Location = New System.Drawing.Point(64, 0)
        Me.optForeignCalcMethodKbnJugyo.Name = "optForeignCalcMethodKbnJugyo"
        Me.optForeignCalcMethodKbnJugyo.Size = New System.Drawing.Size(98, 24)
        Me.optForeignCalcMethodKbnJugyo.TabIndex = 3
        Me.optForeignCalcMethodKbnJugyo.Text = "従業者数あん分"
        Me.optForeignCalcMethodKbnJugyo.UseVisualStyleBackColor = False
        '
        'optForeignCalcMethodKbnKbn
        '
        Me.optForeignCalcMethodKbnKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.optForeignCalcMethodKbnKbn.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optForeignCalcMethodKbnKbn.Location = New System.Drawing.Point(0, 0)
        Me.optForeignCalcMethodKbnKbn.Name = "optForeignCalcMethodKbnKbn"
        Me.optForeignCalcMethodKbnKbn.Size = New System.Drawing.Size(69, 24)
        Me.optForeignCalcMethodKbnKbn.TabIndex = 2
        Me.optForeignCalcMethodKbnKbn.Text = "区分計算"
        Me.optForeignCalcMethodKbnKbn.UseVisualStyleBackColor = False
        '
        'txtForeignTannendoSonekiGaku
        '
        Me.txtForeignTannendoSonekiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignTannendoSonekiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignTannendoSonekiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtForeignTannendoSonekiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignTannendoSonekiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignTannendoSonekiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignTannendoSonekiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignTannendoSonekiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignTannendoSonekiGaku.Location = New System.Drawing.Point(283, 258)
        Me.txtForeignTannendoSonekiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignTannendoSonekiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignTannendoSonekiGaku.Name = "txtForeignTannendoSonekiGaku"
        Me.txtForeignTannendoSonekiGaku.ReadOnly = True
        Me.txtForeignTannendoSonekiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtForeignTannendoSonekiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtForeignTannendoSonekiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStep.Small, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignTannendoSonekiGaku.TabIndex = 0
        Me.txtForeignTannendoSonekiGaku.TabStop = False
        Me.txtForeignTannendoSonekiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignTannendoSonekiGaku.Value = Nothing
        '
        'lblForeignTotalGaku
        '
        Me.lblForeignTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignTotalGaku.Location = New System.Drawing.Point(8, 126)
        Me.lblForeignTotalGaku.Name = "lblForeignTotalGaku"
        Me.lblForeignTotalGaku.Size = New System.Drawing.Size(392, 17)
        Me.lblForeignTotalGaku.TabIndex = 85
        Me.lblForeignTotalGaku.Text = "２．外国の事業に帰属する付加価値額の計算"
        '
        'lblNo12
        '
        Me.lblNo12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(654, 262)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(20, 16)
        Me.lblNo12.TabIndex = 84
        Me.lblNo12.Text = "⑫"
        '
        'lblNo9
        '
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(255, 262)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(20, 16)
        Me.lblNo9.TabIndex = 83
        Me.lblNo9.Text = "⑨"
        '
        'lblHikazeiJunc
        '
        Me.lblHikazeiJunc.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJunc.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiJunc.Location = New System.Drawing.Point(414, 262)
        Me.lblHikazeiJunc.Name = "lblHikazeiJunc"
        Me.lblHikazeiJunc.Size = New System.Drawing.Size(200, 16)
        Me.lblHikazeiJunc.TabIndex = 81
        Me.lblHikazeiJunc.Text = "期末の総従業者数"
        '
        'lblForeignKimatsuJugyosha
        '
        Me.lblForeignKimatsuJugyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKimatsuJugyosha.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKimatsuJugyosha.Location = New System.Drawing.Point(414, 228)
        Me.lblForeignKimatsuJugyosha.Name = "lblForeignKimatsuJugyosha"
        Me.lblForeignKimatsuJugyosha.Size = New System.Drawing.Size(222, 24)
        Me.lblForeignKimatsuJugyosha.TabIndex = 80
        Me.lblForeignKimatsuJugyosha.Text = "外国における事務所又は事業所の期末の従業者数"
        '
        'lblForeignCalcMethodKbn
        '
        Me.lblForeignCalcMethodKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignCalcMethodKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignCalcMethodKbn.Location = New System.Drawing.Point(414, 197)
        Me.lblForeignCalcMethodKbn.Name = "lblForeignCalcMethodKbn"
        Me.lblForeignCalcMethodKbn.Size = New System.Drawing.Size(218, 24)
        Me.lblForeignCalcMethodKbn.TabIndex = 79
        Me.lblForeignCalcMethodKbn.Text = "外国の事業に帰属する付加価値額の計算方法"
        '
        'lblForeignFukakachiGaku
        '
        Me.lblForeignFukakachiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignFukakachiGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignFukakachiGaku.Location = New System.Drawing.Point(414, 168)
        Me.lblForeignFukakachiGaku.Name = "lblForeignFukakachiGaku"
        Me.lblForeignFukakachiGaku.Size = New System.Drawing.Size(204, 13)
        Me.lblForeignFukakachiGaku.TabIndex = 78
        Me.lblForeignFukakachiGaku.Text = "外国の事業に帰属する付加価値額"
        '
        'lblGaiFukaJunTaishakuBetu2
        '
        Me.lblGaiFukaJunTaishakuBetu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGaiFukaJunTaishakuBetu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaiFukaJunTaishakuBetu2.Location = New System.Drawing.Point(204, 268)
        Me.lblGaiFukaJunTaishakuBetu2.Name = "lblGaiFukaJunTaishakuBetu2"
        Me.lblGaiFukaJunTaishakuBetu2.Size = New System.Drawing.Size(49, 12)
        Me.lblGaiFukaJunTaishakuBetu2.TabIndex = 77
        Me.lblGaiFukaJunTaishakuBetu2.Text = "別表5⑯"
        '
        'lblForeignTannendoSonekiGaku
        '
        Me.lblForeignTannendoSonekiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignTannendoSonekiGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignTannendoSonekiGaku.Location = New System.Drawing.Point(6, 257)
        Me.lblForeignTannendoSonekiGaku.Name = "lblForeignTannendoSonekiGaku"
        Me.lblForeignTannendoSonekiGaku.Size = New System.Drawing.Size(200, 16)
        Me.lblForeignTannendoSonekiGaku.TabIndex = 76
        Me.lblForeignTannendoSonekiGaku.Text = "外国の事業に帰属する単年度損益"
        '
        'lblForeignJunShiharaiChinshakuGaku
        '
        Me.lblForeignJunShiharaiChinshakuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(6, 233)
        Me.lblForeignJunShiharaiChinshakuGaku.Name = "lblForeignJunShiharaiChinshakuGaku"
        Me.lblForeignJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(220, 16)
        Me.lblForeignJunShiharaiChinshakuGaku.TabIndex = 75
        Me.lblForeignJunShiharaiChinshakuGaku.Text = "外国の事業に帰属する純支払賃借料"
        '
        'lblForeignJunShiharaiRishiGaku
        '
        Me.lblForeignJunShiharaiRishiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJunShiharaiRishiGaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJunShiharaiRishiGaku.Location = New System.Drawing.Point(6, 203)
        Me.lblForeignJunShiharaiRishiGaku.Name = "lblForeignJunShiharaiRishiGaku"
        Me.lblForeignJunShiharaiRishiGaku.Size = New System.Drawing.Size(200, 16)
        Me.lblForeignJunShiharaiRishiGaku.TabIndex = 74
        Me.lblForeignJunShiharaiRishiGaku.Text = "外国の事業に帰属する純支払利子"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine18.Location = New System.Drawing.Point(3, 254)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine18.TabIndex = 73
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine17.Location = New System.Drawing.Point(680, 224)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 60)
        Me.JalnorexLine17.TabIndex = 72
        Me.JalnorexLine17.TabStop = False
        '
        'txtForeignFukakachiGaku
        '
        Me.txtForeignFukakachiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignFukakachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignFukakachiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtForeignFukakachiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignFukakachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignFukakachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignFukakachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignFukakachiGaku.Location = New System.Drawing.Point(682, 169)
        Me.txtForeignFukakachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignFukakachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignFukakachiGaku.Name = "txtForeignFukakachiGaku"
        Me.txtForeignFukakachiGaku.ReadOnly = True
        Me.txtForeignFukakachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.EditZeroNumber, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtForeignFukakachiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtForeignFukakachiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStep.Small, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignFukakachiGaku.TabIndex = 0
        Me.txtForeignFukakachiGaku.TabStop = False
        Me.txtForeignFukakachiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignFukakachiGaku.Value = Nothing
        '
        'lblNo7
        '
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(255, 202)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(20, 16)
        Me.lblNo7.TabIndex = 67
        Me.lblNo7.Text = "⑦"
        '
        'lblNo8
        '
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(255, 232)
        Me.lblNo8.Name = "lblNo8"
    End Sub

End Class
