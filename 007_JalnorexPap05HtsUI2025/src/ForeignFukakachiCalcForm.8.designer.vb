Partial Public Class frmHtsC06x05x02x02
    Inherits Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'lblJunShiharaiChinshakuGakuMaru
        '
        Me.lblJunShiharaiChinshakuGakuMaru.Text = "○"
        Me.lblJunShiharaiChinshakuGakuMaru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblHouJunChi24
        '
        Me.lblHouJunChi24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHouJunChi24.Font = New System.Drawing.Font("MS UI Gothic", 7.8!)
        Me.lblHouJunChi24.Location = New System.Drawing.Point(631, 734)
        Me.lblHouJunChi24.Name = "lblHouJunChi24"
        Me.lblHouJunChi24.Size = New System.Drawing.Size(15, 10)
        Me.lblHouJunChi24.TabIndex = 1137
        Me.lblHouJunChi24.Text = "24"
        '
        'lblJunTaishakuKei2
        '
        Me.lblJunTaishakuKei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunTaishakuKei2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJunTaishakuKei2.Location = New System.Drawing.Point(571, 732)
        Me.lblJunTaishakuKei2.Name = "lblJunTaishakuKei2"
        Me.lblJunTaishakuKei2.Size = New System.Drawing.Size(70, 16)
        Me.lblJunTaishakuKei2.TabIndex = 1136
        Me.lblJunTaishakuKei2.Text = "③－⑧－"
        '
        'lblJunShiharaiChinshakuGaku
        '
        Me.lblJunShiharaiChinshakuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(413, 722)
        Me.lblJunShiharaiChinshakuGaku.Name = "lblJunShiharaiChinshakuGaku"
        Me.lblJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(100, 16)
        Me.lblJunShiharaiChinshakuGaku.TabIndex = 1135
        Me.lblJunShiharaiChinshakuGaku.Text = "純支払賃借料"
        '
        'txtJunShiharaiChinshakuGaku
        '
        Me.txtJunShiharaiChinshakuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJunShiharaiChinshakuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJunShiharaiChinshakuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtJunShiharaiChinshakuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJunShiharaiChinshakuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJunShiharaiChinshakuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlapped, False, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.txtJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJunShiharaiChinshakuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(682, 723)
        Me.txtJunShiharaiChinshakuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJunShiharaiChinshakuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJunShiharaiChinshakuGaku.Name = "txtJunShiharaiChinshakuGaku"
        Me.txtJunShiharaiChinshakuGaku.ReadOnly = True
        Me.txtJunShiharaiChinshakuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divid, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtJunShiharaiChinshakuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Overlapped, False, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.txtJunShiharaiChinshakuGaku.TabIndex = 0
        Me.txtJunShiharaiChinshakuGaku.TabStop = False
        Me.txtJunShiharaiChinshakuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJunShiharaiChinshakuGaku.Value = Nothing
        '
        'txtHoshuKyuyoGaku
        '
        Me.txtHoshuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHoshuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHoshuKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHoshuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Overlapped, False, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHoshuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHoshuKyuyoGaku.Location = New System.Drawing.Point(282, 723)
        Me.txtHoshuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHoshuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHoshuKyuyoGaku.Name = "txtHoshuKyuyoGaku"
        Me.txtHoshuKyuyoGaku.ReadOnly = True
        Me.txtHoshuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divid, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHoshuKyuyoGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtHoshuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Overlapped, False, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshuKyuyoGaku.TabIndex = 0
        Me.txtHoshuKyuyoGaku.TabStop = False
        Me.txtHoshuKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHoshuKyuyoGaku.Value = Nothing
        '
        'lblMaru35
        '
        Me.lblMaru35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru35.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lblMaru35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru35.Location = New System.Drawing.Point(650, 727)
        Me.lblMaru35.Name = "lblMaru35"
        Me.lblMaru35.Size = New System.Drawing.Size(24, 18)
        Me.lblMaru35.TabIndex = 1131
        Me.lblMaru35.TabStop = False
        Me.lblMaru35.Text = "○"
        Me.lblMaru35.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblMaru33
        '
        Me.lblMaru33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru33.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lblMaru33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru33.Location = New System.Drawing.Point(251, 727)
        Me.lblMaru33.Name = "lblMaru33"
        Me.lblMaru33.Size = New System.Drawing.Size(24, 18)
        Me.lblMaru33.TabIndex = 1130
        Me.lblMaru33.TabStop = False
        Me.lblMaru33.Text = "○"
        Me.lblMaru33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblMaru34
        '
        Me.lblMaru34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru34.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lblMaru34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru34.Location = New System.Drawing.Point(251, 755)
        Me.lblMaru34.Name = "lblMaru34"
        Me.lblMaru34.Size = New System.Drawing.Size(24, 18)
        Me.lblMaru34.TabIndex = 1129
        Me.lblMaru34.TabStop = False
        Me.lblMaru34.Text = "○"
        Me.lblMaru34.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ItemNumberLabel35
        '
        Me.ItemNumberLabel35.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel35.Location = New System.Drawing.Point(655, 730)
        Me.ItemNumberLabel35.Name = "ItemNumberLabel35"
        Me.ItemNumberLabel35.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel35.TabIndex = 1128
        Me.ItemNumberLabel35.Text = "35"
        '
        'ItemNumberLabel34
        '
        Me.ItemNumberLabel34.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel34.Location = New System.Drawing.Point(256, 758)
        Me.ItemNumberLabel34.Name = "ItemNumberLabel34"
        Me.ItemNumberLabel34.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel34.TabIndex = 1127
        Me.ItemNumberLabel34.Text = "34"
        '
        'ItemNumberLabel33
        '
        Me.ItemNumberLabel33.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel33.Location = New System.Drawing.Point(256, 730)
        Me.ItemNumberLabel33.Name = "ItemNumberLabel33"
        Me.ItemNumberLabel33.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel33.TabIndex = 1126
        Me.ItemNumberLabel33.Text = "33"
        '
        'lblHoshuKyuyoGakuMaru
        '
        Me.lblHoshuKyuyoGakuMaru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoGakuMaru.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblHoshuKyuyoGakuMaru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHoshuKyuyoGakuMaru.Location = New System.Drawing.Point(227, 732)
        Me.lblHoshuKyuyoGakuMaru.Name = "lblHoshuKyuyoGakuMaru"
        Me.lblHoshuKyuyoGakuMaru.Size = New System.Drawing.Size(24, 16)
        Me.lblHoshuKyuyoGakuMaru.TabIndex = 1124
        Me.lblHoshuKyuyoGakuMaru.TabStop = False
        Me.lblHoshuKyuyoGakuMaru.Text = "○"
        Me.lblHoshuKyuyoGakuMaru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblHouJunRishiCalc23
        '
        Me.lblHouJunRishiCalc23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHouJunRishiCalc23.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHouJunRishiCalc23.Location = New System.Drawing.Point(230, 762)
        Me.lblHouJunRishiCalc23.Name = "lblHouJunRishiCalc23"
        Me.lblHouJunRishiCalc23.Size = New System.Drawing.Size(17, 10)
        Me.lblHouJunRishiCalc23.TabIndex = 1123
        Me.lblHouJunRishiCalc23.Text = "23"
        '
        'lblHoukyuCalc22
        '
        Me.lblHoukyuCalc22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoukyuCalc22.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.lblHoukyuCalc22.Location = New System.Drawing.Point(231, 735)
        Me.lblHoukyuCalc22.Name = "lblHoukyuCalc22"
        Me.lblHoukyuCalc22.Size = New System.Drawing.Size(15, 10)
        Me.lblHoukyuCalc22.TabIndex = 1122
        Me.lblHoukyuCalc22.Text = "22"
        '
        'lblJunRisiKei2
        '
        Me.lblJunRisiKei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunRisiKei2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJunRisiKei2.Location = New System.Drawing.Point(170, 760)
        Me.lblJunRisiKei2.Name = "lblJunRisiKei2"
        Me.lblJunRisiKei2.Size = New System.Drawing.Size(72, 14)
        Me.lblJunRisiKei2.TabIndex = 1121
        Me.lblJunRisiKei2.Text = "②－⑦－"
        '
        'lblHoushuKyuyoKei2
        '
        Me.lblHoushuKyuyoKei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoushuKyuyoKei2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoushuKyuyoKei2.Location = New System.Drawing.Point(170, 732)
        Me.lblHoushuKyuyoKei2.Name = "lblHoushuKyuyoKei2"
        Me.lblHoushuKyuyoKei2.Size = New System.Drawing.Size(72, 14)
        Me.lblHoushuKyuyoKei2.TabIndex = 1120
        Me.lblHoushuKyuyoKei2.Text = "①－⑥－"
        '
        'lblJunShiharaiRishiGaku
        '
        Me.lblJunShiharaiRishiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunShiharaiRishiGaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJunShiharaiRishiGaku.Location = New System.Drawing.Point(5, 751)
        Me.lblJunShiharaiRishiGaku.Name = "lblJunShiharaiRishiGaku"
        Me.lblJunShiharaiRishiGaku.Size = New System.Drawing.Size(84, 16)
        Me.lblJunShiharaiRishiGaku.TabIndex = 1119
        Me.lblJunShiharaiRishiGaku.Text = "純支払利子"
        '
        'lblHoshuKyuyoGaku
        '
        Me.lblHoshuKyuyoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoGaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoGaku.Location = New System.Drawing.Point(5, 722)
        Me.lblHoshuKyuyoGaku.Name = "lblHoshuKyuyoGaku"
        Me.lblHoshuKyuyoGaku.Size = New System.Drawing.Size(84, 16)
        Me.lblHoshuKyuyoGaku.TabIndex = 1118
        Me.lblHoshuKyuyoGaku.Text = "報酬給与額"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.RightBottomToLeftTop
        Me.JalnorexLine54.Location = New System.Drawing.Point(679, 718)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine54.TabIndex = 1117
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.RightBottomToLeftTop
        Me.JalnorexLine51.Location = New System.Drawing.Point(279, 718)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 60)
        Me.JalnorexLine51.TabIndex = 1114
        Me.JalnorexLine51.TabStop = False
        '
        'lblHoshuKyuyoTotalGaku
        '
        Me.lblHoshuKyuyoTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoTotalGaku.Location = New System.Drawing.Point(7, 698)
        Me.lblHoshuKyuyoTotalGaku.Name = "lblHoshuKyuyoTotalGaku"
        Me.lblHoshuKyuyoTotalGaku.Size = New System.Drawing.Size(248, 18)
        Me.lblHoshuKyuyoTotalGaku.TabIndex = 1112
        Me.lblHoshuKyuyoTotalGaku.Text = "４．報酬給与額等の計算"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(3, 718)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(810, 60)
        Me.JalnorexLine48.TabIndex = 1110
        Me.JalnorexLine48.TabStop = False
        '
        'lblSanteiHoshuKyuyoPercentGakuMaru3
        '
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.Location = New System.Drawing.Point(628, 486)
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.Name = "lblSanteiHoshuKyuyoPercentGakuMaru3"
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.TabIndex = 1095
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.TabStop = False
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.Text = "○"
        Me.lblSanteiHoshuKyuyoPercentGakuMaru3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSanteiJunShiharaiChinshakuPercentGakuMaru2
        '
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.Location = New System.Drawing.Point(601, 546)
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.Name = "lblSanteiJunShiharaiChinshakuPercentGakuMaru2"
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.TabIndex = 1094
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.TabStop = False
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.Text = "○"
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSanteiJunShiharaiChinshakuPercentGakuMaru1
        '
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.Location = New System.Drawing.Point(572, 546)
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.Name = "lblSanteiJunShiharaiChinshakuPercentGakuMaru1"
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.TabIndex = 1093
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.TabStop = False
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.Text = "○"
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSanteiJunShiharaiChinshakuPercentGakuMaru3
        '
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.Location = New System.Drawing.Point(628, 546)
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.Name = "lblSanteiJunShiharaiChinshakuPercentGakuMaru3"
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.TabIndex = 1092
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.TabStop = False
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.Text = "○"
        Me.lblSanteiJunShiharaiChinshakuPercentGakuMaru3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSanteiJunShiharaiRishiPercentGakuMaru2
        '
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.Location = New System.Drawing.Point(601, 516)
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.Name = "lblSanteiJunShiharaiRishiPercentGakuMaru2"
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.TabIndex = 1091
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.TabStop = False
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.Text = "○"
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSanteiJunShiharaiRishiPercentGakuMaru1
        '
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.Location = New System.Drawing.Point(572, 516)
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.Name = "lblSanteiJunShiharaiRishiPercentGakuMaru1"
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.TabIndex = 1090
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.TabStop = False
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.Text = "○"
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKouJunChiLine
        '
        Me.lblKouJunChiLine.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJunChiLine.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKouJunChiLine.Location = New System.Drawing.Point(618, 547)
        Me.lblKouJunChiLine.Name = "lblKouJunChiLine"
        Me.lblKouJunChiLine.Size = New System.Drawing.Size(12, 14)
        Me.lblKouJunChiLine.TabIndex = 1089
        Me.lblKouJunChiLine.Text = "／"
        '
        'lblKouJunRishiLine
        '
        Me.lblKouJunRishiLine.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJunRishiLine.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKouJunRishiLine.Location = New System.Drawing.Point(618, 516)
        Me.lblKouJunRishiLine.Name = "lblKouJunRishiLine"
        Me.lblKouJunRishiLine.Size = New System.Drawing.Size(12, 14)
        Me.lblKouJunRishiLine.TabIndex = 1088
        Me.lblKouJunRishiLine.Text = "／"
        '
        'lblSanteiJunShiharaiRishiPercentGakuMaru3
        '
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.Location = New System.Drawing.Point(628, 516)
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.Name = "lblSanteiJunShiharaiRishiPercentGakuMaru3"
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.TabIndex = 1087
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.TabStop = False
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.Text = "○"
        Me.lblSanteiJunShiharaiRishiPercentGakuMaru3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSanteiHoshuKyuyoPercentGakuMaru2
        '
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.Location = New System.Drawing.Point(601, 486)
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.Name = "lblSanteiHoshuKyuyoPercentGakuMaru2"
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.TabIndex = 1086
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.TabStop = False
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.Text = "○"
        Me.lblSanteiHoshuKyuyoPercentGakuMaru2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSanteiHoshuKyuyoPercentGakuMaru1
        '
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.Location = New System.Drawing.Point(572, 486)
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.Name = "lblSanteiHoshuKyuyoPercentGakuMaru1"
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.Size = New System.Drawing.Size(20, 15)
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.TabIndex = 1085
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.TabStop = False
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.Text = "○"
        Me.lblSanteiHoshuKyuyoPercentGakuMaru1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKouHouLine
        '
        Me.lblKouHouLine.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouHouLine.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKouHouLine.Location = New System.Drawing.Point(618, 486)
        Me.lblKouHouLine.Name = "lblKouHouLine"
        Me.lblKouHouLine.Size = New System.Drawing.Size(12, 14)
        Me.lblKouHouLine.TabIndex = 1084
        Me.lblKouHouLine.Text = "／"
        '
        'lblKouJunChiKake
        '
        Me.lblKouJunChiKake.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJunChiKake.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKouJunChiKake.Location = New System.Drawing.Point(589, 549)
        Me.lblKouJunChiKake.Name = "lblKouJunChiKake"
        Me.lblKouJunChiKake.Size = New System.Drawing.Size(16, 10)
        Me.lblKouJunChiKake.TabIndex = 1083
        Me.lblKouJunChiKake.Text = "×"
        '
        'lblKouJunRishiKake
        '
        Me.lblKouJunRishiKake.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJunRishiKake.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKouJunRishiKake.Location = New System.Drawing.Point(589, 517)
        Me.lblKouJunRishiKake.Name = "lblKouJunRishiKake"
        Me.lblKouJunRishiKake.Size = New System.Drawing.Size(16, 10)
        Me.lblKouJunRishiKake.TabIndex = 1082
        Me.lblKouJunRishiKake.Text = "×"
        '
        'lblKouHoukake
        '
        Me.lblKouHoukake.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouHoukake.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKouHoukake.Location = New System.Drawing.Point(589, 487)
        Me.lblKouHoukake.Name = "lblKouHoukake"
        Me.lblKouHoukake.Size = New System.Drawing.Size(16, 10)
        Me.lblKouHoukake.TabIndex = 1081
        Me.lblKouHoukake.Text = "×"
        '
        'lblKouJunChi27
        '
        Me.lblKouJunChi27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJunChi27.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouJunChi27.Location = New System.Drawing.Point(576, 549)
        Me.lblKouJunChi27.Name = "lblKouJunChi27"
        Me.lblKouJunChi27.Size = New System.Drawing.Size(16, 10)
        Me.lblKouJunChi27.TabIndex = 1080
        Me.lblKouJunChi27.Text = "27"
        '
        'lblKouJunChi29
        '
        Me.lblKouJunChi29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJunChi29.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouJunChi29.Location = New System.Drawing.Point(604, 549)
        Me.lblKouJunChi29.Name = "lblKouJunChi29"
        Me.lblKouJunChi29.Size = New System.Drawing.Size(16, 9)
        Me.lblKouJunChi29.TabIndex = 1079
        Me.lblKouJunChi29.Text = "29"
        '
        'lblKouJunChinshaku28
        '
        Me.lblKouJunChinshaku28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJunChinshaku28.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouJunChinshaku28.Location = New System.Drawing.Point(632, 549)
        Me.lblKouJunChinshaku28.Name = "lblKouJunChinshaku28"
        Me.lblKouJunChinshaku28.Size = New System.Drawing.Size(16, 9)
        Me.lblKouJunChinshaku28.TabIndex = 1078
        Me.lblKouJunChinshaku28.Text = "28"
        '
        'lblKouJun26
        '
        Me.lblKouJun26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJun26.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouJun26.Location = New System.Drawing.Point(576, 519)
        Me.lblKouJun26.Name = "lblKouJun26"
        Me.lblKouJun26.Size = New System.Drawing.Size(16, 10)
        Me.lblKouJun26.TabIndex = 1077
        Me.lblKouJun26.Text = "26"
        '
        'lblKouJun29
        '
        Me.lblKouJun29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouJun29.Font = New System.Drawing.Font("MS UI Gothic", 7.8!)
        Me.lblKouJun29.Location = New System.Drawing.Point(604, 518)
        Me.lblKouJun29.Name = "lblKouJun29"
        Me.lblKouJun29.Size = New System.Drawing.Size(16, 10)
        Me.lblKouJun29.TabIndex = 1076
        Me.lblKouJun29.Text = "29"
        '
        'lblSanteiJunShiharaiRishiPercentGaku28
        '
        Me.lblSanteiJunShiharaiRishiPercentGaku28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiRishiPercentGaku28.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiRishiPercentGaku28.Location = New System.Drawing.Point(632, 519)
        Me.lblSanteiJunShiharaiRishiPercentGaku28.Name = "lblSanteiJunShiharaiRishiPercentGaku28"
        Me.lblSanteiJunShiharaiRishiPercentGaku28.Size = New System.Drawing.Size(16, 10)
        Me.lblSanteiJunShiharaiRishiPercentGaku28.TabIndex = 1075
        Me.lblSanteiJunShiharaiRishiPercentGaku28.Text = "28"
        '
        'lblKouKazeiHou28
        '
        Me.lblKouKazeiHou28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouKazeiHou28.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouKazeiHou28.Location = New System.Drawing.Point(632, 489)
        Me.lblKouKazeiHou28.Name = "lblKouKazeiHou28"
        Me.lblKouKazeiHou28.Size = New System.Drawing.Size(16, 9)
        Me.lblKouKazeiHou28.TabIndex = 1074
        Me.lblKouKazeiHou28.Text = "28"
        '
        'lblKouKazeiHou29
        '
        Me.lblKouKazeiHou29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouKazeiHou29.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouKazeiHou29.Location = New System.Drawing.Point(604, 489)
        Me.lblKouKazeiHou29.Name = "lblKouKazeiHou29"
        Me.lblKouKazeiHou29.Size = New System.Drawing.Size(16, 10)
        Me.lblKouKazeiHou29.TabIndex = 1073
        Me.lblKouKazeiHou29.Text = "29"
        '
        'lblKouKazeiHou25
        '
        Me.lblKouKazeiHou25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouKazeiHou25.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouKazeiHou25.Location = New System.Drawing.Point(576, 489)
        Me.lblKouKazeiHou25.Name = "lblKouKazeiHou25"
        Me.lblKouKazeiHou25.Size = New System.Drawing.Size(16, 10)
        Me.lblKouKazeiHou25.TabIndex = 1072
        Me.lblKouKazeiHou25.Text = "25"
        '
        'lblSanteiJunShiharaiChinshakuPercentGaku
        '
        Me.lblSanteiJunShiharaiChinshakuPercentGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiChinshakuPercentGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiChinshakuPercentGaku.Location = New System.Drawing.Point(445, 534)
        Me.lblSanteiJunShiharaiChinshakuPercentGaku.Name = "lblSanteiJunShiharaiChinshakuPercentGaku"
        Me.lblSanteiJunShiharaiChinshakuPercentGaku.Size = New System.Drawing.Size(195, 13)
        Me.lblSanteiJunShiharaiChinshakuPercentGaku.TabIndex = 1071
        Me.lblSanteiJunShiharaiChinshakuPercentGaku.Text = "鉱物の掘採事業に係る純支払賃借料"
        '
        'lblSanteiJunShiharaiRishiPercentGaku
        '
        Me.lblSanteiJunShiharaiRishiPercentGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiRishiPercentGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiRishiPercentGaku.Location = New System.Drawing.Point(445, 504)
        Me.lblSanteiJunShiharaiRishiPercentGaku.Name = "lblSanteiJunShiharaiRishiPercentGaku"
        Me.lblSanteiJunShiharaiRishiPercentGaku.Size = New System.Drawing.Size(184, 13)
        Me.lblSanteiJunShiharaiRishiPercentGaku.TabIndex = 1070
        Me.lblSanteiJunShiharaiRishiPercentGaku.Text = "鉱物の掘採事業に係る純支払利子"
        '
        'lblSanteiHoshuKyuyoPercentGaku
        '
        Me.lblSanteiHoshuKyuyoPercentGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiHoshuKyuyoPercentGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiHoshuKyuyoPercentGaku.Location = New System.Drawing.Point(445, 474)
        Me.lblSanteiHoshuKyuyoPercentGaku.Name = "lblSanteiHoshuKyuyoPercentGaku"
        Me.lblSanteiHoshuKyuyoPercentGaku.Size = New System.Drawing.Size(188, 13)
        Me.lblSanteiHoshuKyuyoPercentGaku.TabIndex = 1069
        Me.lblSanteiHoshuKyuyoPercentGaku.Text = "鉱物の掘採事業に係る報酬給与額"
        '
        'lblKazeiStandardKobutsuGaku
        '
        Me.lblKazeiStandardKobutsuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))

    End Sub

End Class
