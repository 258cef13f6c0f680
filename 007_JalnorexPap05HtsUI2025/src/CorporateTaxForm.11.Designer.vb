''' <summary>
''' 別表一(一)
''' </summary>
''' <remarks></remarks>
Partial Public Class frmHtsC20
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiHyojunHojinzeigaku1_3
        '
        Me.txtKazeiHyojunHojinzeigaku1_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojunHojinzeigaku1_3.Name = "txtKazeiHyojunHojinzeigaku1_3"
        Me.txtKazeiHyojunHojinzeigaku1_3.ReadOnly = True
        Me.txtKazeiHyojunHojinzeigaku1_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiHyojunHojinzeigaku1_3.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiHyojunHojinzeigaku1_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunHojinzeigaku1_3.TabIndex = 0
        Me.txtKazeiHyojunHojinzeigaku1_3.TabStop = False
        Me.txtKazeiHyojunHojinzeigaku1_3.Value = Nothing
        '
        'lblEn2
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance37
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!)
        Me.lblEn2.Location = New System.Drawing.Point(809, 191)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(16, 13)
        Me.lblEn2.TabIndex = 1760
        Me.lblEn2.Text = "円"
        '
        'txtKazeiHyojunHojinzeigaku2_3
        '
        Me.txtKazeiHyojunHojinzeigaku2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojunHojinzeigaku2_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojunHojinzeigaku2_3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiHyojunHojinzeigaku2_3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKazeiHyojunHojinzeigaku2_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiHyojunHojinzeigaku2_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunHojinzeigaku2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunHojinzeigaku2_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiHyojunHojinzeigaku2_3.Location = New System.Drawing.Point(682, 234)
        Me.txtKazeiHyojunHojinzeigaku2_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojunHojinzeigaku2_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojunHojinzeigaku2_3.Name = "txtKazeiHyojunHojinzeigaku2_3"
        Me.txtKazeiHyojunHojinzeigaku2_3.ReadOnly = True
        Me.txtKazeiHyojunHojinzeigaku2_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiHyojunHojinzeigaku2_3.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiHyojunHojinzeigaku2_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunHojinzeigaku2_3.TabIndex = 20
        Me.txtKazeiHyojunHojinzeigaku2_3.Value = Nothing
        '
        'lblKakko4
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKakko4.Appearance = Appearance39
        Me.lblKakko4.AutoSize = True
        Me.lblKakko4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakko4.Location = New System.Drawing.Point(432, 236)
        Me.lblKakko4.Name = "lblKakko4"
        Me.lblKakko4.Size = New System.Drawing.Size(12, 15)
        Me.lblKakko4.TabIndex = 1758
        Me.lblKakko4.Text = ")"
        '
        'lblKazeiHyojunHojinzeigaku2_5
        '
        Me.lblKazeiHyojunHojinzeigaku2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunHojinzeigaku2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunHojinzeigaku2_5.IsEllipse = True
        Me.lblKazeiHyojunHojinzeigaku2_5.Location = New System.Drawing.Point(417, 236)
        Me.lblKazeiHyojunHojinzeigaku2_5.Name = "lblKazeiHyojunHojinzeigaku2_5"
        Me.lblKazeiHyojunHojinzeigaku2_5.Size = New System.Drawing.Size(13, 13)
        Me.lblKazeiHyojunHojinzeigaku2_5.TabIndex = 1757
        Me.lblKazeiHyojunHojinzeigaku2_5.TabStop = False
        Me.lblKazeiHyojunHojinzeigaku2_5.Text = "24"
        Me.lblKazeiHyojunHojinzeigaku2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKazeiHyojunHojinzeigaku2_4
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojunHojinzeigaku2_4.Appearance = Appearance38
        Me.lblKazeiHyojunHojinzeigaku2_4.AutoSize = True
        Me.lblKazeiHyojunHojinzeigaku2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunHojinzeigaku2_4.Location = New System.Drawing.Point(401, 238)
        Me.lblKazeiHyojunHojinzeigaku2_4.Name = "lblKazeiHyojunHojinzeigaku2_4"
        Me.lblKazeiHyojunHojinzeigaku2_4.Size = New System.Drawing.Size(18, 15)
        Me.lblKazeiHyojunHojinzeigaku2_4.TabIndex = 1756
        Me.lblKazeiHyojunHojinzeigaku2_4.Text = "×"
        '
        'lblKakko3
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKakko3.Appearance = Appearance41
        Me.lblKakko3.AutoSize = True
        Me.lblKakko3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakko3.Location = New System.Drawing.Point(368, 236)
        Me.lblKakko3.Name = "lblKakko3"
        Me.lblKakko3.Size = New System.Drawing.Size(12, 15)
        Me.lblKakko3.TabIndex = 1755
        Me.lblKakko3.Text = "("
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine45.Location = New System.Drawing.Point(376, 242)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(26, 1)
        Me.JalnorexLine45.TabIndex = 1705
        Me.JalnorexLine45.TabStop = False
        '
        'lblKazeiHyojunHojinzeigaku2_3
        '
        Me.lblKazeiHyojunHojinzeigaku2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunHojinzeigaku2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunHojinzeigaku2_3.IsEllipse = True
        Me.lblKazeiHyojunHojinzeigaku2_3.Location = New System.Drawing.Point(384, 244)
        Me.lblKazeiHyojunHojinzeigaku2_3.Name = "lblKazeiHyojunHojinzeigaku2_3"
        Me.lblKazeiHyojunHojinzeigaku2_3.Size = New System.Drawing.Size(13, 13)
        Me.lblKazeiHyojunHojinzeigaku2_3.TabIndex = 1754
        Me.lblKazeiHyojunHojinzeigaku2_3.TabStop = False
        Me.lblKazeiHyojunHojinzeigaku2_3.Text = "23"
        Me.lblKazeiHyojunHojinzeigaku2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKazeiHyojunHojinzeigaku2_2
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojunHojinzeigaku2_2.Appearance = Appearance42
        Me.lblKazeiHyojunHojinzeigaku2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.75!)
        Me.lblKazeiHyojunHojinzeigaku2_2.JustifyPaddingLeft = 1
        Me.lblKazeiHyojunHojinzeigaku2_2.JustifyPaddingRight = 1
        Me.lblKazeiHyojunHojinzeigaku2_2.Location = New System.Drawing.Point(383, 230)
        Me.lblKazeiHyojunHojinzeigaku2_2.Name = "lblKazeiHyojunHojinzeigaku2_2"
        Me.lblKazeiHyojunHojinzeigaku2_2.Size = New System.Drawing.Size(16, 14)
        Me.lblKazeiHyojunHojinzeigaku2_2.TabIndex = 1706
        Me.lblKazeiHyojunHojinzeigaku2_2.Text = "⑤"
        '
        'txtKazeiHyojunHojinzeigaku2_1
        '
        Me.txtKazeiHyojunHojinzeigaku2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunHojinzeigaku2_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojunHojinzeigaku2_1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiHyojunHojinzeigaku2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiHyojunHojinzeigaku2_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunHojinzeigaku2_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiHyojunHojinzeigaku2_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunHojinzeigaku2_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunHojinzeigaku2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunHojinzeigaku2_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunHojinzeigaku2_1.Location = New System.Drawing.Point(469, 234)
        Me.txtKazeiHyojunHojinzeigaku2_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojunHojinzeigaku2_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojunHojinzeigaku2_1.Name = "txtKazeiHyojunHojinzeigaku2_1"
        Me.txtKazeiHyojunHojinzeigaku2_1.ReadOnly = True
        Me.txtKazeiHyojunHojinzeigaku2_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiHyojunHojinzeigaku2_1.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiHyojunHojinzeigaku2_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunHojinzeigaku2_1.TabIndex = 0
        Me.txtKazeiHyojunHojinzeigaku2_1.TabStop = False
        Me.txtKazeiHyojunHojinzeigaku2_1.Value = Nothing
        '
        'CorpTaxStandardAmount2Editor
        '
        Me.CorpTaxStandardAmount2Editor.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.CorpTaxStandardAmount2Editor.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CorpTaxStandardAmount2Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.CorpTaxStandardAmount2Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.000", "", "", "-", "", "", "")
        Me.CorpTaxStandardAmount2Editor.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.CorpTaxStandardAmount2Editor.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CorpTaxStandardAmount2Editor.Format = New GrapeCity.Win.Input.NumberFormat("#0.000", "", "", "-", "", "", "")
        Me.CorpTaxStandardAmount2Editor.Location = New System.Drawing.Point(613, 234)
        Me.CorpTaxStandardAmount2Editor.MaxValue = New Decimal(New Integer() {99999, 0, 0, 196608})
        Me.CorpTaxStandardAmount2Editor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CorpTaxStandardAmount2Editor.Name = "txtKazeiHyojunHojinzeigaku2_2"
        Me.CorpTaxStandardAmount2Editor.ReadOnly = True
        Me.CorpTaxStandardAmount2Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.CorpTaxStandardAmount2Editor.Size = New System.Drawing.Size(64, 21)
        Me.CorpTaxStandardAmount2Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.CorpTaxStandardAmount2Editor.TabIndex = 19
        Me.CorpTaxStandardAmount2Editor.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.CorpTaxStandardAmount2Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.CorpTaxStandardAmount2Editor.Value = Nothing
        '
        'lblNo6
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = Appearance44
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(446, 230)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(18, 28)
        Me.lblNo6.TabIndex = 1695
        Me.lblNo6.Text = "⑥"
        '
        'txtKazeiHyojunHojinzeigaku1_1
        '
        Me.txtKazeiHyojunHojinzeigaku1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunHojinzeigaku1_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojunHojinzeigaku1_1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiHyojunHojinzeigaku1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiHyojunHojinzeigaku1_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunHojinzeigaku1_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiHyojunHojinzeigaku1_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunHojinzeigaku1_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunHojinzeigaku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunHojinzeigaku1_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunHojinzeigaku1_1.Location = New System.Drawing.Point(469, 203)
        Me.txtKazeiHyojunHojinzeigaku1_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojunHojinzeigaku1_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojunHojinzeigaku1_1.Name = "txtKazeiHyojunHojinzeigaku1_1"
        Me.txtKazeiHyojunHojinzeigaku1_1.ReadOnly = True
        Me.txtKazeiHyojunHojinzeigaku1_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiHyojunHojinzeigaku1_1.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiHyojunHojinzeigaku1_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunHojinzeigaku1_1.TabIndex = 0
        Me.txtKazeiHyojunHojinzeigaku1_1.TabStop = False
        Me.txtKazeiHyojunHojinzeigaku1_1.Value = Nothing
        '
        'lblTaishokuNenkinHojinzeigaku
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblTaishokuNenkinHojinzeigaku.Appearance = Appearance45
        Me.lblTaishokuNenkinHojinzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaishokuNenkinHojinzeigaku.JustifyFull = True
        Me.lblTaishokuNenkinHojinzeigaku.JustifyPaddingLeft = 10
        Me.lblTaishokuNenkinHojinzeigaku.JustifyPaddingRight = 180
        Me.lblTaishokuNenkinHojinzeigaku.Location = New System.Drawing.Point(3, 160)
        Me.lblTaishokuNenkinHojinzeigaku.Name = "lblTaishokuNenkinHojinzeigaku"
        Me.lblTaishokuNenkinHojinzeigaku.Size = New System.Drawing.Size(442, 30)
        Me.lblTaishokuNenkinHojinzeigaku.TabIndex = 1692
        Me.lblTaishokuNenkinHojinzeigaku.Text = "退職年金等積立金に係る法人税額"
        '
        'lblNo5
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = Appearance46
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(446, 194)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(18, 30)
        Me.lblNo5.TabIndex = 1689
        Me.lblNo5.Text = "⑤"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine43.Location = New System.Drawing.Point(2, 227)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine43.TabIndex = 1691
        Me.JalnorexLine43.TabStop = False
        '
        'lblKanpuHojinzeigakuKojo
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKanpuHojinzeigakuKojo.Appearance = Appearance47
        Me.lblKanpuHojinzeigakuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuHojinzeigakuKojo.JustifyFull = True
        Me.lblKanpuHojinzeigakuKojo.JustifyPaddingLeft = 10
        Me.lblKanpuHojinzeigakuKojo.JustifyPaddingRight = 245
        Me.lblKanpuHojinzeigakuKojo.Location = New System.Drawing.Point(3, 129)
        Me.lblKanpuHojinzeigakuKojo.Name = "lblKanpuHojinzeigakuKojo"
        Me.lblKanpuHojinzeigakuKojo.Size = New System.Drawing.Size(442, 30)
        Me.lblKanpuHojinzeigakuKojo.TabIndex = 1686
        Me.lblKanpuHojinzeigakuKojo.Text = "還付法人税額等の控除額"
        '
        'lblNo4
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = Appearance48
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(446, 161)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(18, 29)
        Me.lblNo4.TabIndex = 1683
        Me.lblNo4.Text = "④"
        '
        'txtKanpuHojinzeigakuKojo
        '
        Me.txtKanpuHojinzeigakuKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanpuHojinzeigakuKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanpuHojinzeigakuKojo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKanpuHojinzeigakuKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanpuHojinzeigakuKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanpuHojinzeigakuKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKanpuHojinzeigakuKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKanpuHojinzeigakuKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuHojinzeigakuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanpuHojinzeigakuKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKanpuHojinzeigakuKojo.Location = New System.Drawing.Point(469, 134)
        Me.txtKanpuHojinzeigakuKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanpuHojinzeigakuKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanpuHojinzeigakuKojo.Name = "txtKanpuHojinzeigakuKojo"
        Me.txtKanpuHojinzeigakuKojo.ReadOnly = True
        Me.txtKanpuHojinzeigakuKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanpuHojinzeigakuKojo.Size = New System.Drawing.Size(137, 21)
        Me.txtKanpuHojinzeigakuKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuHojinzeigakuKojo.TabIndex = 0
        Me.txtKanpuHojinzeigakuKojo.TabStop = False
        Me.txtKanpuHojinzeigakuKojo.Value = Nothing
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine40.Location = New System.Drawing.Point(2, 190)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine40.TabIndex = 1685
        Me.JalnorexLine40.TabStop = False
        '
        'lblNo3
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = Appearance49
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(446, 130)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(18, 29)
        Me.lblNo3.TabIndex = 1677
        Me.lblNo3.Text = "③"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine37.Location = New System.Drawing.Point(2, 159)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine37.TabIndex = 1679
        Me.JalnorexLine37.TabStop = False
        '
        'lblNo2
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = Appearance50
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(446, 99)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(18, 28)
        Me.lblNo2.TabIndex = 1671
        Me.lblNo2.Text = "②"
        '
        'txtHojinzeigakuTokubetsuKojo
        '
        Me.txtHojinzeigakuTokubetsuKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeigakuTokubetsuKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeigakuTokubetsuKojo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHojinzeigakuTokubetsuKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeigakuTokubetsuKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeigakuTokubetsuKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeigakuTokubetsuKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinzeigakuTokubetsuKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeigakuTokubetsuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinzeigakuTokubetsuKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinzeigakuTokubetsuKojo.Location = New System.Drawing.Point(469, 103)
        Me.txtHojinzeigakuTokubetsuKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeigakuTokubetsuKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeigakuTokubetsuKojo.Name = "txtHojinzeigakuTokubetsuKojo"
        Me.txtHojinzeigakuTokubetsuKojo.ReadOnly = True
        Me.txtHojinzeigakuTokubetsuKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinzeigakuTokubetsuKojo.Size = New System.Drawing.Size(137, 21)
        Me.txtHojinzeigakuTokubetsuKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeigakuTokubetsuKojo.TabIndex = 0
        Me.txtHojinzeigakuTokubetsuKojo.TabStop = False
        Me.txtHojinzeigakuTokubetsuKojo.Value = Nothing
        '
        'lblShitoHitokuKingaku2
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Top"
        Me.lblShitoHitokuKingaku2.Appearance = Appearance51
        Me.lblShitoHitokuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitoHitokuKingaku2.JustifyFull = True
        Me.lblShitoHitokuKingaku2.JustifyPaddingLeft = 10
        Me.lblShitoHitokuKingaku2.JustifyPaddingRight = 120
        Me.lblShitoHitokuKingaku2.Location = New System.Drawing.Point(3, 67)
        Me.lblShitoHitokuKingaku2.Name = "lblShitoHitokuKingaku2"
        Me.lblShitoHitokuKingaku2.Size = New System.Drawing.Size(442, 30)
        Me.lblShitoHitokuKingaku2.TabIndex = 1666
        Me.lblShitoHitokuKingaku2.Text = "法人税法の規定によって計算した法人税額"
        '
        'lblNo1
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = Appearance52
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(446, 38)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(18, 58)
        Me.lblNo1.TabIndex = 1652
        Me.lblNo1.Text = "①"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(2, 97)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine28.TabIndex = 1665
        Me.JalnorexLine28.TabStop = False
        '
        'txtShitoHitokuKingaku2
        '
        Me.txtShitoHitokuKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShitoHitokuKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShitoHitokuKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShitoHitokuKingaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShitoHitokuKingaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShitoHitokuKingaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShitoHitokuKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShitoHitokuKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitoHitokuKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShitoHitokuKingaku2.Location = New System.Drawing.Point(469, 74)
        Me.txtShitoHitokuKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShitoHitokuKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShitoHitokuKingaku2.Name = "txtShitoHitokuKingaku2"
        Me.txtShitoHitokuKingaku2.ReadOnly = True
        Me.txtShitoHitokuKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShitoHitokuKingaku2.Size = New System.Drawing.Size(137, 21)
        Me.txtShitoHitokuKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuKingaku2.TabIndex = 0
        Me.txtShitoHitokuKingaku2.TabStop = False
        Me.txtShitoHitokuKingaku2.Value = Nothing
        '
        'lblEn1
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance55
        Me.lblEn1.AutoSize = True
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!)
        Me.lblEn1.Location = New System.Drawing.Point(597, 38)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(16, 13)
        Me.lblEn1.TabIndex = 1663
        Me.lblEn1.Text = "円"
        '
        'lblShitoHitokuKingaku1
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Bottom"
        Me.lblShitoHitokuKingaku1.Appearance = Appearance58
        Me.lblShitoHitokuKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitoHitokuKingaku1.JustifyFull = True

    End Sub

End Class
