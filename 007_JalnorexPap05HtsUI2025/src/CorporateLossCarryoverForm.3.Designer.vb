Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x23
    Inherits frmHtsTreePageBase

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.TabIndex = 187
        Me.JalnorexLine48.TabStop = False
        '
        'lblYen5
        '
        Appearance191.TextHAlignAsString = "Center"
        Appearance191.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = Appearance191
        Me.lblYen5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(804, 1048)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(14, 14)
        Me.lblYen5.TabIndex = 178
        Me.lblYen5.Text = "円"
        '
        'lblYen4
        '
        Appearance192.TextHAlignAsString = "Center"
        Appearance192.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance192
        Me.lblYen4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(596, 988)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(14, 14)
        Me.lblYen4.TabIndex = 175
        Me.lblYen4.Text = "円"
        '
        'lblYen3
        '
        Appearance209.TextHAlignAsString = "Center"
        Appearance209.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance209
        Me.lblYen3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(392, 988)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(14, 14)
        Me.lblYen3.TabIndex = 174
        Me.lblYen3.Text = "円"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.TopLeft_BottomRight
        Me.JalnorexLine45.Location = New System.Drawing.Point(616, 981)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(208, 59)
        Me.JalnorexLine45.TabIndex = 176
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 1364)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine40.TabIndex = 0
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine1.TabIndex = 68
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 1364)
        Me.JalnorexLine11.TabIndex = 67
        Me.JalnorexLine11.TabStop = False
        '
        'lblSetsubiGaiyo
        '
        Appearance210.TextVAlignAsString = "Middle"
        Me.lblSetsubiGaiyo.Appearance = Appearance210
        Me.lblSetsubiGaiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSetsubiGaiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSetsubiGaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetsubiGaiyo.JustifyFull = True
        Me.lblSetsubiGaiyo.Location = New System.Drawing.Point(256, 1284)
        Me.lblSetsubiGaiyo.Name = "lblSetsubiGaiyo"
        Me.lblSetsubiGaiyo.Size = New System.Drawing.Size(316, 24)
        Me.lblSetsubiGaiyo.TabIndex = 250
        Me.lblSetsubiGaiyo.Text = "機械設備等の概要"
        '
        'txtSetsubiGaiyo
        '
        Me.txtSetsubiGaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetsubiGaiyo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetsubiGaiyo.HighlightText = True
        Me.txtSetsubiGaiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSetsubiGaiyo.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtSetsubiGaiyo.IsScaleChanging = False
        Me.txtSetsubiGaiyo.Location = New System.Drawing.Point(200, 1316)
        Me.txtSetsubiGaiyo.MaxLength = 60
        Me.txtSetsubiGaiyo.MaxRow = 2
        Me.txtSetsubiGaiyo.Name = "txtSetsubiGaiyo"
        Me.txtSetsubiGaiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSetsubiGaiyo.Size = New System.Drawing.Size(430, 40)
        Me.txtSetsubiGaiyo.TabIndex = 36
        Me.txtSetsubiGaiyo.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 920)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine62.TabIndex = 251
        Me.JalnorexLine62.TabStop = False
        '
        'txtYokukiTotalYokukiKurikoshigaku
        '
        Me.txtYokukiTotalYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTotalYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokukiTotalYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTotalYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTotalYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTotalYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiTotalYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTotalYokukiKurikoshigaku.Location = New System.Drawing.Point(668, 1252)
        Me.txtYokukiTotalYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalYokukiKurikoshigaku.Name = "txtYokukiTotalYokukiKurikoshigaku"
        Me.txtYokukiTotalYokukiKurikoshigaku.ReadOnly = True
        Me.txtYokukiTotalYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTotalYokukiKurikoshigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiTotalYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiTotalYokukiKurikoshigaku.TabIndex = 35
        Me.txtYokukiTotalYokukiKurikoshigaku.TabStop = False
        Me.txtYokukiTotalYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokukiTotalYokukiKurikoshigaku.Value = Nothing
        '
        'txtYokukiTokiYokukiKurikoshigaku
        '
        Me.txtYokukiTokiYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTokiYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTokiYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokukiTokiYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTokiYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTokiYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTokiYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTokiYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiTokiYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTokiYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTokiYokukiKurikoshigaku.Location = New System.Drawing.Point(668, 1192)
        Me.txtYokukiTokiYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTokiYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTokiYokukiKurikoshigaku.Name = "txtYokukiTokiYokukiKurikoshigaku"
        Me.txtYokukiTokiYokukiKurikoshigaku.ReadOnly = True
        Me.txtYokukiTokiYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTokiYokukiKurikoshigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiTokiYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiTokiYokukiKurikoshigaku.TabIndex = 34
        Me.txtYokukiTokiYokukiKurikoshigaku.TabStop = False
        Me.txtYokukiTokiYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokukiTokiYokukiKurikoshigaku.Value = Nothing
        '
        'txtYokukiTokiTokiKojoKanogaku
        '
        Me.txtYokukiTokiTokiKojoKanogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTokiTokiKojoKanogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTokiTokiKojoKanogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokukiTokiTokiKojoKanogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTokiTokiKojoKanogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTokiTokiKojoKanogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTokiTokiKojoKanogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTokiTokiKojoKanogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiTokiTokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTokiTokiKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTokiTokiKojoKanogaku.Location = New System.Drawing.Point(460, 1192)
        Me.txtYokukiTokiTokiKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTokiTokiKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTokiTokiKojoKanogaku.Name = "txtYokukiTokiTokiKojoKanogaku"
        Me.txtYokukiTokiTokiKojoKanogaku.ReadOnly = True
        Me.txtYokukiTokiTokiKojoKanogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTokiTokiKojoKanogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiTokiTokiKojoKanogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiTokiTokiKojoKanogaku.TabIndex = 32
        Me.txtYokukiTokiTokiKojoKanogaku.TabStop = False
        Me.txtYokukiTokiTokiKojoKanogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokukiTokiTokiKojoKanogaku.Value = Nothing
        '
        'lblYokukiTokiTokiKojoKanogaku
        '
        Appearance211.TextHAlignAsString = "Center"
        Appearance211.TextVAlignAsString = "Middle"
        Me.lblYokukiTokiTokiKojoKanogaku.Appearance = Appearance211
        Me.lblYokukiTokiTokiKojoKanogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiTokiTokiKojoKanogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiTokiTokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiTokiTokiKojoKanogaku.Location = New System.Drawing.Point(420, 1168)
        Me.lblYokukiTokiTokiKojoKanogaku.Name = "lblYokukiTokiTokiKojoKanogaku"
        Me.lblYokukiTokiTokiKojoKanogaku.Size = New System.Drawing.Size(32, 14)
        Me.lblYokukiTokiTokiKojoKanogaku.TabIndex = 184
        Me.lblYokukiTokiTokiKojoKanogaku.Text = "(18)"
        '
        'lblYokukiTokiZenkiKurikoshigaku
        '
        Appearance212.TextHAlignAsString = "Center"
        Appearance212.TextVAlignAsString = "Middle"
        Me.lblYokukiTokiZenkiKurikoshigaku.Appearance = Appearance212
        Me.lblYokukiTokiZenkiKurikoshigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiTokiZenkiKurikoshigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiTokiZenkiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiTokiZenkiKurikoshigaku.Location = New System.Drawing.Point(200, 1168)
        Me.lblYokukiTokiZenkiKurikoshigaku.Name = "lblYokukiTokiZenkiKurikoshigaku"
        Me.lblYokukiTokiZenkiKurikoshigaku.Size = New System.Drawing.Size(32, 14)
        Me.lblYokukiTokiZenkiKurikoshigaku.TabIndex = 183
        Me.lblYokukiTokiZenkiKurikoshigaku.Text = "(15)"
        '
        'txtYokukiTokiZenkiKurikoshigaku
        '
        Me.txtYokukiTokiZenkiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTokiZenkiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTokiZenkiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokukiTokiZenkiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTokiZenkiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTokiZenkiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTokiZenkiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTokiZenkiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiTokiZenkiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTokiZenkiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTokiZenkiKurikoshigaku.Location = New System.Drawing.Point(244, 1192)
        Me.txtYokukiTokiZenkiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTokiZenkiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTokiZenkiKurikoshigaku.Name = "txtYokukiTokiZenkiKurikoshigaku"
        Me.txtYokukiTokiZenkiKurikoshigaku.ReadOnly = True
        Me.txtYokukiTokiZenkiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTokiZenkiKurikoshigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiTokiZenkiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiTokiZenkiKurikoshigaku.TabIndex = 31
        Me.txtYokukiTokiZenkiKurikoshigaku.TabStop = False
        Me.txtYokukiTokiZenkiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokukiTokiZenkiKurikoshigaku.Value = Nothing
        '
        'lblYokukiTotal
        '
        Appearance213.TextHAlignAsString = "Center"
        Appearance213.TextVAlignAsString = "Middle"
        Me.lblYokukiTotal.Appearance = Appearance213
        Me.lblYokukiTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiTotal.JustifyFull = True
        Me.lblYokukiTotal.Location = New System.Drawing.Point(36, 1244)
        Me.lblYokukiTotal.Name = "lblYokukiTotal"
        Me.lblYokukiTotal.Size = New System.Drawing.Size(120, 14)
        Me.lblYokukiTotal.TabIndex = 186
        Me.lblYokukiTotal.Text = "合計"
        '
        'lblYokukiToki
        '
        Appearance214.TextHAlignAsString = "Center"
        Appearance214.TextVAlignAsString = "Middle"
        Me.lblYokukiToki.Appearance = Appearance214
        Me.lblYokukiToki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiToki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiToki.JustifyFull = True
        Me.lblYokukiToki.Location = New System.Drawing.Point(36, 1184)
        Me.lblYokukiToki.Name = "lblYokukiToki"
        Me.lblYokukiToki.Size = New System.Drawing.Size(120, 16)
        Me.lblYokukiToki.TabIndex = 182
        Me.lblYokukiToki.Text = "当期分"
        '
        'txtYokukiSubTotaYokukiKurikoshigaku
        '
        Me.txtYokukiSubTotaYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiSubTotaYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiSubTotaYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiSubTotaYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiSubTotaYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiSubTotaYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiSubTotaYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Location = New System.Drawing.Point(668, 1132)
        Me.txtYokukiSubTotaYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiSubTotaYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Name = "txtYokukiSubTotaYokukiKurikoshigaku"
        Me.txtYokukiSubTotaYokukiKurikoshigaku.ReadOnly = True
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiSubTotaYokukiKurikoshigaku.TabIndex = 30
        Me.txtYokukiSubTotaYokukiKurikoshigaku.TabStop = False
        Me.txtYokukiSubTotaYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokukiSubTotaYokukiKurikoshigaku.Value = Nothing
        '
        'txtYokukiSubTotalTokiKojoKanogaku
        '
        Me.txtYokukiSubTotalTokiKojoKanogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiSubTotalTokiKojoKanogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiSubTotalTokiKojoKanogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokukiSubTotalTokiKojoKanogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiSubTotalTokiKojoKanogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiSubTotalTokiKojoKanogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiSubTotalTokiKojoKanogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiSubTotalTokiKojoKanogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiSubTotalTokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiSubTotalTokiKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiSubTotalTokiKojoKanogaku.Location = New System.Drawing.Point(460, 1132)
        Me.txtYokukiSubTotalTokiKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiSubTotalTokiKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiSubTotalTokiKojoKanogaku.Name = "txtYokukiSubTotalTokiKojoKanogaku"
        Me.txtYokukiSubTotalTokiKojoKanogaku.ReadOnly = True
        Me.txtYokukiSubTotalTokiKojoKanogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiSubTotalTokiKojoKanogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiSubTotalTokiKojoKanogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiSubTotalTokiKojoKanogaku.TabIndex = 29
        Me.txtYokukiSubTotalTokiKojoKanogaku.TabStop = False
        Me.txtYokukiSubTotalTokiKojoKanogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokukiSubTotalTokiKojoKanogaku.Value = Nothing
        '
        'txtYokukiSubTotalZenkiKurikoshigaku
        '
        Me.txtYokukiSubTotalZenkiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiSubTotalZenkiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiSubTotalZenkiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiSubTotalZenkiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiSubTotalZenkiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiSubTotalZenkiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiSubTotalZenkiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Location = New System.Drawing.Point(244, 1132)
        Me.txtYokukiSubTotalZenkiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiSubTotalZenkiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Name = "txtYokukiSubTotalZenkiKurikoshigaku"
        Me.txtYokukiSubTotalZenkiKurikoshigaku.ReadOnly = True
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokukiSubTotalZenkiKurikoshigaku.TabIndex = 28
        Me.txtYokukiSubTotalZenkiKurikoshigaku.TabStop = False
        Me.txtYokukiSubTotalZenkiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokukiSubTotalZenkiKurikoshigaku.Value = Nothing
        '
        'lblYokukiSubTotal
        '
        Appearance215.TextHAlignAsString = "Center"
        Appearance215.TextVAlignAsString = "Middle"
        Me.lblYokukiSubTotal.Appearance = Appearance215
        Me.lblYokukiSubTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiSubTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiSubTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiSubTotal.Location = New System.Drawing.Point(36, 1124)
        Me.lblYokukiSubTotal.Name = "lblYokukiSubTotal"
        Me.lblYokukiSubTotal.Size = New System.Drawing.Size(120, 16)
        Me.lblYokukiSubTotal.TabIndex = 180
        Me.lblYokukiSubTotal.Text = "計"
        '
        'txtYokuki2YokukiKurikoshigaku
        '
        Me.txtYokuki2YokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuki2YokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuki2YokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokuki2YokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokuki2YokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuki2YokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokuki2YokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki2YokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokuki2YokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki2YokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki2YokukiKurikoshigaku.Location = New System.Drawing.Point(668, 1072)
        Me.txtYokuki2YokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuki2YokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuki2YokukiKurikoshigaku.Name = "txtYokuki2YokukiKurikoshigaku"
        Me.txtYokuki2YokukiKurikoshigaku.ReadOnly = True
        Me.txtYokuki2YokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokuki2YokukiKurikoshigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtYokuki2YokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokuki2YokukiKurikoshigaku.TabIndex = 27
        Me.txtYokuki2YokukiKurikoshigaku.TabStop = False
        Me.txtYokuki2YokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokuki2YokukiKurikoshigaku.Value = Nothing
        '
        'txtYokuki2TokiKojoKanogaku
        '
        Me.txtYokuki2TokiKojoKanogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuki2TokiKojoKanogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuki2TokiKojoKanogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtYokuki2TokiKojoKanogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokuki2TokiKojoKanogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuki2TokiKojoKanogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokuki2TokiKojoKanogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki2TokiKojoKanogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtYokuki2TokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki2TokiKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki2TokiKojoKanogaku.Location = New System.Drawing.Point(460, 1072)
        Me.txtYokuki2TokiKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuki2TokiKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuki2TokiKojoKanogaku.Name = "txtYokuki2TokiKojoKanogaku"
        Me.txtYokuki2TokiKojoKanogaku.ReadOnly = True
        Me.txtYokuki2TokiKojoKanogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub


End Class
