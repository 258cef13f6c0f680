Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsB06x10
    Inherits frmHtsTreePageBase

    Private WithEvents txtKojoTaishoShikenKenkyuhiGaku As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtKojoTaishoTokubetsuShikenKenkyuhiGaku As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtTokubetsuKenkyuhiIgai As Framework.UI.JalnorexNumericEditor
    Private WithEvents txtShikenKenkyuhi As Framework.UI.JalnorexNumericEditor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 934)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        '
        'lblKojoTaishoTokubetsuShikenKenkyuhiGaku3
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3.Appearance = Appearance1
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3.Location = New System.Drawing.Point(24, 170)
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3.Name = "lblKojoTaishoTokubetsuShikenKenkyuhiGaku3"
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3.Size = New System.Drawing.Size(226, 20)
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3.TabIndex = 25
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3.Text = "特別試験研究費の額"
        '
        'lblKojoTaishoTokubetsuShikenKenkyuhiGaku2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.Appearance = Appearance2
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.JustifyFull = True
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.Location = New System.Drawing.Point(24, 150)
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.Name = "lblKojoTaishoTokubetsuShikenKenkyuhiGaku2"
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.Size = New System.Drawing.Size(226, 20)
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.TabIndex = 24
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2.Text = "費の額に係る税額控除の対象とする"
        '
        'txtKojoTaishoShikenKenkyuhiGaku
        '
        Me.txtKojoTaishoShikenKenkyuhiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoShikenKenkyuhiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoShikenKenkyuhiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoTaishoShikenKenkyuhiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoTaishoShikenKenkyuhiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoShikenKenkyuhiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoTaishoShikenKenkyuhiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoShikenKenkyuhiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoShikenKenkyuhiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoShikenKenkyuhiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoShikenKenkyuhiGaku.Location = New System.Drawing.Point(282, 216)
        Me.txtKojoTaishoShikenKenkyuhiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoShikenKenkyuhiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoShikenKenkyuhiGaku.Name = "txtKojoTaishoShikenKenkyuhiGaku"
        Me.txtKojoTaishoShikenKenkyuhiGaku.ReadOnly = True
        Me.txtKojoTaishoShikenKenkyuhiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoTaishoShikenKenkyuhiGaku.Size = New System.Drawing.Size(130, 20)
        Me.txtKojoTaishoShikenKenkyuhiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoShikenKenkyuhiGaku.TabIndex = 3
        Me.txtKojoTaishoShikenKenkyuhiGaku.TabStop = False
        Me.txtKojoTaishoShikenKenkyuhiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKojoTaishoShikenKenkyuhiGaku.Value = Nothing
        '
        'txtKojoTaishoTokubetsuShikenKenkyuhiGaku
        '
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Location = New System.Drawing.Point(282, 147)
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Name = "txtKojoTaishoTokubetsuShikenKenkyuhiGaku"
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Size = New System.Drawing.Size(130, 20)
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.TabIndex = 2
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Value = Nothing
        '
        'lblHeikinUriageKingakuNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHeikinUriageKingakuNo.Appearance = Appearance3
        Me.lblHeikinUriageKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeikinUriageKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeikinUriageKingakuNo.Location = New System.Drawing.Point(253, 470)
        Me.lblHeikinUriageKingakuNo.Name = "lblHeikinUriageKingakuNo"
        Me.lblHeikinUriageKingakuNo.Size = New System.Drawing.Size(21, 78)
        Me.lblHeikinUriageKingakuNo.TabIndex = 0
        Me.lblHeikinUriageKingakuNo.Text = "8"
        '
        'txtTokubetsuKenkyuhiIgai
        '
        Me.txtTokubetsuKenkyuhiIgai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuKenkyuhiIgai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokubetsuKenkyuhiIgai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuKenkyuhiIgai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuKenkyuhiIgai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuKenkyuhiIgai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuKenkyuhiIgai.Location = New System.Drawing.Point(282, 80)
        Me.txtTokubetsuKenkyuhiIgai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuKenkyuhiIgai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuKenkyuhiIgai.Name = "txtTokubetsuKenkyuhiIgai"
        Me.txtTokubetsuKenkyuhiIgai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokubetsuKenkyuhiIgai.Size = New System.Drawing.Size(130, 20)
        Me.txtTokubetsuKenkyuhiIgai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuKenkyuhiIgai.TabIndex = 1
        Me.txtTokubetsuKenkyuhiIgai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokubetsuKenkyuhiIgai.Value = Nothing
        '
        'lblKojoTaishoShikenKenkyuhiGaku1
        '
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblKojoTaishoShikenKenkyuhiGaku1.Appearance = Appearance4
        Me.lblKojoTaishoShikenKenkyuhiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoShikenKenkyuhiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoShikenKenkyuhiGaku1.JustifyFull = True
        Me.lblKojoTaishoShikenKenkyuhiGaku1.Location = New System.Drawing.Point(24, 205)
        Me.lblKojoTaishoShikenKenkyuhiGaku1.Name = "lblKojoTaishoShikenKenkyuhiGaku1"
        Me.lblKojoTaishoShikenKenkyuhiGaku1.Size = New System.Drawing.Size(226, 25)
        Me.lblKojoTaishoShikenKenkyuhiGaku1.TabIndex = 12
        Me.lblKojoTaishoShikenKenkyuhiGaku1.Text = "控除対象試験研究費の額"
        '
        'lblKojoTaishoTokubetsuShikenKenkyuhiGaku1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.Appearance = Appearance5
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.JustifyFull = True
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.Location = New System.Drawing.Point(23, 130)
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.Name = "lblKojoTaishoTokubetsuShikenKenkyuhiGaku1"
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.Size = New System.Drawing.Size(226, 20)
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.TabIndex = 11
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1.Text = "(1)のうち中小企業者等の試験研究"
        '
        'lblTokubetsuKenkyuhiIgai
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTokubetsuKenkyuhiIgai.Appearance = Appearance6
        Me.lblTokubetsuKenkyuhiIgai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokubetsuKenkyuhiIgai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuKenkyuhiIgai.JustifyFull = True
        Me.lblTokubetsuKenkyuhiIgai.JustifyPaddingLeft = 2
        Me.lblTokubetsuKenkyuhiIgai.JustifyPaddingRight = 2
        Me.lblTokubetsuKenkyuhiIgai.Location = New System.Drawing.Point(24, 67)
        Me.lblTokubetsuKenkyuhiIgai.Name = "lblTokubetsuKenkyuhiIgai"
        Me.lblTokubetsuKenkyuhiIgai.Size = New System.Drawing.Size(226, 50)
        Me.lblTokubetsuKenkyuhiIgai.TabIndex = 9
        Me.lblTokubetsuKenkyuhiIgai.Text = "同上のうち特別試験研究費以外の額"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(251, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 934)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 468)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'lblShikenKenkyuhi
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShikenKenkyuhi.Appearance = Appearance7
        Me.lblShikenKenkyuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShikenKenkyuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenKenkyuhi.JustifyFull = True
        Me.lblShikenKenkyuhi.JustifyPaddingLeft = 5
        Me.lblShikenKenkyuhi.JustifyPaddingRight = 5
        Me.lblShikenKenkyuhi.Location = New System.Drawing.Point(14, 2)
        Me.lblShikenKenkyuhi.Name = "lblShikenKenkyuhi"
        Me.lblShikenKenkyuhi.Size = New System.Drawing.Size(226, 60)
        Me.lblShikenKenkyuhi.TabIndex = 0
        Me.lblShikenKenkyuhi.Text = "試験研究費の額"
        '
        'lblYen1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance8
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(400, 4)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(12, 12)
        Me.lblYen1.TabIndex = 0
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(275, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 934)
        Me.JalnorexLine4.TabIndex = 0
        Me.JalnorexLine4.TabStop = False
        '
        'lblZeigakuKojoRateNo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateNo.Appearance = Appearance9
        Me.lblZeigakuKojoRateNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateNo.Location = New System.Drawing.Point(252, 635)
        Me.lblZeigakuKojoRateNo.Name = "lblZeigakuKojoRateNo"
        Me.lblZeigakuKojoRateNo.Size = New System.Drawing.Size(21, 105)
        Me.lblZeigakuKojoRateNo.TabIndex = 0
        Me.lblZeigakuKojoRateNo.Text = "10"
        '
        'lblShikenKenkyuhiRateNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShikenKenkyuhiRateNo.Appearance = Appearance10
        Me.lblShikenKenkyuhiRateNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShikenKenkyuhiRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenKenkyuhiRateNo.Location = New System.Drawing.Point(253, 553)
        Me.lblShikenKenkyuhiRateNo.Name = "lblShikenKenkyuhiRateNo"
        Me.lblShikenKenkyuhiRateNo.Size = New System.Drawing.Size(21, 78)
        Me.lblShikenKenkyuhiRateNo.TabIndex = 0
        Me.lblShikenKenkyuhiRateNo.Text = "9"
        '
        'lblZogenShikenKenkyuhiRateNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateNo.Appearance = Appearance11
        Me.lblZogenShikenKenkyuhiRateNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateNo.Location = New System.Drawing.Point(252, 405)
        Me.lblZogenShikenKenkyuhiRateNo.Name = "lblZogenShikenKenkyuhiRateNo"
        Me.lblZogenShikenKenkyuhiRateNo.Size = New System.Drawing.Size(21, 50)
        Me.lblZogenShikenKenkyuhiRateNo.TabIndex = 0
        Me.lblZogenShikenKenkyuhiRateNo.Text = "7"
        '
        'lblHikakuShikenKenkyuhiNo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHikakuShikenKenkyuhiNo.Appearance = Appearance12
        Me.lblHikakuShikenKenkyuhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuShikenKenkyuhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuShikenKenkyuhiNo.Location = New System.Drawing.Point(252, 268)
        Me.lblHikakuShikenKenkyuhiNo.Name = "lblHikakuShikenKenkyuhiNo"
        Me.lblHikakuShikenKenkyuhiNo.Size = New System.Drawing.Size(21, 50)
        Me.lblHikakuShikenKenkyuhiNo.TabIndex = 0
        Me.lblHikakuShikenKenkyuhiNo.Text = "5"
        '
        'lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo.Appearance = Appearance13
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo.Location = New System.Drawing.Point(252, 124)
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo.Name = "lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo"
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo.Size = New System.Drawing.Size(21, 69)
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo.TabIndex = 0
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo.Text = "3"
        '
        'lblTokubetsuKenkyuhiIgaiNo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTokubetsuKenkyuhiIgaiNo.Appearance = Appearance14
        Me.lblTokubetsuKenkyuhiIgaiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokubetsuKenkyuhiIgaiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuKenkyuhiIgaiNo.Location = New System.Drawing.Point(252, 66)
        Me.lblTokubetsuKenkyuhiIgaiNo.Name = "lblTokubetsuKenkyuhiIgaiNo"
        Me.lblTokubetsuKenkyuhiIgaiNo.Size = New System.Drawing.Size(21, 50)
        Me.lblTokubetsuKenkyuhiIgaiNo.TabIndex = 0
        Me.lblTokubetsuKenkyuhiIgaiNo.Text = "2"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(22, 325)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(396, 1)
        Me.JalnorexLine47.TabIndex = 0
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(20, 196)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(400, 1)
        Me.JalnorexLine49.TabIndex = 0
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(22, 120)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(400, 1)
        Me.JalnorexLine50.TabIndex = 0
        Me.JalnorexLine50.TabStop = False
        '
        'txtShikenKenkyuhi
        '
        Me.txtShikenKenkyuhi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikenKenkyuhi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShikenKenkyuhi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShikenKenkyuhi.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShikenKenkyuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShikenKenkyuhi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShikenKenkyuhi.Location = New System.Drawing.Point(282, 23)
        Me.txtShikenKenkyuhi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShikenKenkyuhi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShikenKenkyuhi.Name = "txtShikenKenkyuhi"
        Me.txtShikenKenkyuhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShikenKenkyuhi.Size = New System.Drawing.Size(130, 20)
        Me.txtShikenKenkyuhi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShikenKenkyuhi.TabIndex = 0
        Me.txtShikenKenkyuhi.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShikenKenkyuhi.Value = Nothing
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine6.TabIndex = 0
        Me.JalnorexLine6.TabStop = False
        '
        'lblShikenKenkyuhiNo
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblShikenKenkyuhiNo.Appearance = Appearance15
        Me.lblShikenKenkyuhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShikenKenkyuhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenKenkyuhiNo.Location = New System.Drawing.Point(252, 2)
        Me.lblShikenKenkyuhiNo.Name = "lblShikenKenkyuhiNo"
        Me.lblShikenKenkyuhiNo.Size = New System.Drawing.Size(22, 60)
        Me.lblShikenKenkyuhiNo.TabIndex = 0
        Me.lblShikenKenkyuhiNo.Text = "1"
        '
        'lblZogenShikenKenkyuhiNo
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiNo.Appearance = Appearance16
        Me.lblZogenShikenKenkyuhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiNo.Location = New System.Drawing.Point(252, 329)
        Me.lblZogenShikenKenkyuhiNo.Name = "lblZogenShikenKenkyuhiNo"
        Me.lblZogenShikenKenkyuhiNo.Size = New System.Drawing.Size(21, 64)
        Me.lblZogenShikenKenkyuhiNo.TabIndex = 0
        Me.lblZogenShikenKenkyuhiNo.Text = "6"
        '
        'lblKojoTaishoShikenKenkyuhiGakuNo
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoShikenKenkyuhiGakuNo.Appearance = Appearance17
        Me.lblKojoTaishoShikenKenkyuhiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoShikenKenkyuhiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoShikenKenkyuhiGakuNo.Location = New System.Drawing.Point(252, 196)
        Me.lblKojoTaishoShikenKenkyuhiGakuNo.Name = "lblKojoTaishoShikenKenkyuhiGakuNo"
        Me.lblKojoTaishoShikenKenkyuhiGakuNo.Size = New System.Drawing.Size(21, 61)
        Me.lblKojoTaishoShikenKenkyuhiGakuNo.TabIndex = 0
        Me.lblKojoTaishoShikenKenkyuhiGakuNo.Text = "4"
        '
        'lblZogenShikenKenkyuhiRate3
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRate3.Appearance = Appearance18
        Me.lblZogenShikenKenkyuhiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRate3.Location = New System.Drawing.Point(126, 442)
        Me.lblZogenShikenKenkyuhiRate3.Name = "lblZogenShikenKenkyuhiRate3"
        Me.lblZogenShikenKenkyuhiRate3.Size = New System.Drawing.Size(27, 20)
        Me.lblZogenShikenKenkyuhiRate3.TabIndex = 2108
        Me.lblZogenShikenKenkyuhiRate3.Text = "(5)"
        '
        'pnlRight
        '
        Me.pnlRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlRight.Controls.Add(Me.lblSogakuKojoKanogaku3)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungaku3)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.lblKaishiJigyoNendo1)
        Me.pnlRight.Controls.Add(Me.lblKaishiJigyoNendo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine16)
        Me.pnlRight.Controls.Add(Me.JalnorexLine13)
        Me.pnlRight.Controls.Add(Me.JalnorexLine1)
        Me.pnlRight.Controls.Add(Me.lblChushoKigyoKojoGendoGaku2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine5)
        Me.pnlRight.Controls.Add(Me.txtChushoKigyoKojoGendoGaku)
        Me.pnlRight.Controls.Add(Me.lblYen4)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungaku2)
        Me.pnlRight.Controls.Add(Me.txtSogakuTokiKojoGaku)
        Me.pnlRight.Controls.Add(Me.txtSogakuChokaKoseigaku)
        Me.pnlRight.Controls.Add(Me.lblChushoKigyoKojoGendoGaku1)
        Me.pnlRight.Controls.Add(Me.txtSogakuKojoKanogaku)
        Me.pnlRight.Controls.Add(Me.txtKenkyuhiTokiZeigakuKijungaku)
        Me.pnlRight.Controls.Add(Me.txtTokureiKasanRate)
        Me.pnlRight.Controls.Add(Me.JalnorexLine10)
        Me.pnlRight.Controls.Add(Me.lblSogakuTokiKojoGaku2)
        Me.pnlRight.Controls.Add(Me.lblSogakuTokiKojoGaku1)
        Me.pnlRight.Controls.Add(Me.lblSogakuChokaKoseigaku2)
        Me.pnlRight.Controls.Add(Me.lblSogakuChokaKoseigaku1)
        Me.pnlRight.Controls.Add(Me.lblSogakuKojoKanogaku2)
        Me.pnlRight.Controls.Add(Me.lblSogakuKojoKanogaku1)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungaku1)
        Me.pnlRight.Controls.Add(Me.lblZeigakuKojoRateOver5Per)
        Me.pnlRight.Controls.Add(Me.lblZeigakuKojoRateOver5Per1)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRate)
        Me.pnlRight.Controls.Add(Me.txtTokiHojinzeigaku)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigaku1)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigaku2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine15)
        Me.pnlRight.Controls.Add(Me.lblSpecialShikenKenkyuhiZeigakuKojo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine7)
        Me.pnlRight.Controls.Add(Me.lblYen2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.lblSogakuTokiKojoGakuNo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine14)
        Me.pnlRight.Controls.Add(Me.lblChushoKigyoKojoGendoGakuNo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine34)
        Me.pnlRight.Controls.Add(Me.lblSogakuChokaKoseigakuNo)
        Me.pnlRight.Controls.Add(Me.lblSogakuKojoKanogakuNo)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRateNo)
        Me.pnlRight.Controls.Add(Me.lblZeigakuKojoRateOver5PerNo)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungakuNo)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigakuNo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine31)
        Me.pnlRight.Location = New System.Drawing.Point(418, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(418, 934)
        Me.pnlRight.TabIndex = 1
        '
        'lblSogakuKojoKanogaku3
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblSogakuKojoKanogaku3.Appearance = Appearance19
        Me.lblSogakuKojoKanogaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSogakuKojoKanogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSogakuKojoKanogaku3.Location = New System.Drawing.Point(8, 630)
        Me.lblSogakuKojoKanogaku3.Name = "lblSogakuKojoKanogaku3"
        Me.lblSogakuKojoKanogaku3.Size = New System.Drawing.Size(234, 20)
        Me.lblSogakuKojoKanogaku3.TabIndex = 2172
        Me.lblSogakuKojoKanogaku3.Text = "(別表六(十)付表｢23｣、｢26｣又は｢28｣)"
        '
        'lblKenkyuhiTokiZeigakuKijungaku3
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKenkyuhiTokiZeigakuKijungaku3.Appearance = Appearance20
        Me.lblKenkyuhiTokiZeigakuKijungaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKenkyuhiTokiZeigakuKijungaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKenkyuhiTokiZeigakuKijungaku3.Location = New System.Drawing.Point(22, 498)
        Me.lblKenkyuhiTokiZeigakuKijungaku3.Name = "lblKenkyuhiTokiZeigakuKijungaku3"
        Me.lblKenkyuhiTokiZeigakuKijungaku3.Size = New System.Drawing.Size(229, 25)
        Me.lblKenkyuhiTokiZeigakuKijungaku3.TabIndex = 2171
    End Sub

End Class
