Partial Public Class frmHtsYoteiDofuken
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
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
        'lblNo43
        '
        Me.lblNo43.TabIndex = 1778
        Me.lblNo43.TabStop = False
        Me.lblNo43.Text = "44"
        Me.lblNo43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo42
        '
        Me.lblNo42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo42.IsEllipse = True
        Me.lblNo42.Location = New System.Drawing.Point(364, 1063)
        Me.lblNo42.Name = "lblNo42"
        Me.lblNo42.Size = New System.Drawing.Size(20, 20)
        Me.lblNo42.TabIndex = 1777
        Me.lblNo42.TabStop = False
        Me.lblNo42.Text = "43"
        Me.lblNo42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo41
        '
        Me.lblNo41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo41.IsEllipse = True
        Me.lblNo41.Location = New System.Drawing.Point(124, 1063)
        Me.lblNo41.Name = "lblNo41"
        Me.lblNo41.Size = New System.Drawing.Size(20, 20)
        Me.lblNo41.TabIndex = 1776
        Me.lblNo41.TabStop = False
        Me.lblNo41.Text = "42"
        Me.lblNo41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo40
        '
        Me.lblNo40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo40.IsEllipse = True
        Me.lblNo40.Location = New System.Drawing.Point(364, 1037)
        Me.lblNo40.Name = "lblNo40"
        Me.lblNo40.Size = New System.Drawing.Size(20, 20)
        Me.lblNo40.TabIndex = 1775
        Me.lblNo40.TabStop = False
        Me.lblNo40.Text = "41"
        Me.lblNo40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo39
        '
        Me.lblNo39.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo39.IsEllipse = True
        Me.lblNo39.Location = New System.Drawing.Point(364, 1008)
        Me.lblNo39.Name = "lblNo39"
        Me.lblNo39.Size = New System.Drawing.Size(20, 20)
        Me.lblNo39.TabIndex = 1774
        Me.lblNo39.TabStop = False
        Me.lblNo39.Text = "40"
        Me.lblNo39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo33
        '
        Me.lblNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo33.IsEllipse = True
        Me.lblNo33.Location = New System.Drawing.Point(160, 810)
        Me.lblNo33.Name = "lblNo33"
        Me.lblNo33.Size = New System.Drawing.Size(20, 20)
        Me.lblNo33.TabIndex = 1773
        Me.lblNo33.TabStop = False
        Me.lblNo33.Text = "33"
        Me.lblNo33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo37
        '
        Me.lblNo37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo37.IsEllipse = True
        Me.lblNo37.Location = New System.Drawing.Point(364, 922)
        Me.lblNo37.Name = "lblNo37"
        Me.lblNo37.Size = New System.Drawing.Size(20, 20)
        Me.lblNo37.TabIndex = 1772
        Me.lblNo37.TabStop = False
        Me.lblNo37.Text = "37"
        Me.lblNo37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo36
        '
        Me.lblNo36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo36.IsEllipse = True
        Me.lblNo36.Location = New System.Drawing.Point(160, 894)
        Me.lblNo36.Name = "lblNo36"
        Me.lblNo36.Size = New System.Drawing.Size(20, 20)
        Me.lblNo36.TabIndex = 1771
        Me.lblNo36.TabStop = False
        Me.lblNo36.Text = "36"
        Me.lblNo36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo35
        '
        Me.lblNo35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo35.IsEllipse = True
        Me.lblNo35.Location = New System.Drawing.Point(160, 866)
        Me.lblNo35.Name = "lblNo35"
        Me.lblNo35.Size = New System.Drawing.Size(20, 20)
        Me.lblNo35.TabIndex = 1770
        Me.lblNo35.TabStop = False
        Me.lblNo35.Text = "35"
        Me.lblNo35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShunyuWari
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShunyuWari.Appearance = Appearance1
        Me.lblShunyuWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuWari.Location = New System.Drawing.Point(3, 865)
        Me.lblShunyuWari.Name = "lblShunyuWari"
        Me.lblShunyuWari.Size = New System.Drawing.Size(16, 50)
        Me.lblShunyuWari.TabIndex = 1769
        Me.lblShunyuWari.Text = "収入割"
        '
        'lblShihonWari
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShihonWari.Appearance = Appearance2
        Me.lblShihonWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonWari.Location = New System.Drawing.Point(3, 809)
        Me.lblShihonWari.Name = "lblShihonWari"
        Me.lblShihonWari.Size = New System.Drawing.Size(16, 50)
        Me.lblShihonWari.TabIndex = 1768
        Me.lblShihonWari.Text = "資本割"
        '
        'lblFukaKachiWari
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFukaKachiWari.Appearance = Appearance3
        Me.lblFukaKachiWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukaKachiWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFukaKachiWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukaKachiWari.Location = New System.Drawing.Point(3, 750)
        Me.lblFukaKachiWari.Name = "lblFukaKachiWari"
        Me.lblFukaKachiWari.Size = New System.Drawing.Size(16, 54)
        Me.lblFukaKachiWari.TabIndex = 1767
        Me.lblFukaKachiWari.Text = "付加価値割"
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine60.Location = New System.Drawing.Point(0, 946)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine60.TabIndex = 1765
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine59.Location = New System.Drawing.Point(0, 918)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine59.TabIndex = 1764
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine58.Location = New System.Drawing.Point(20, 890)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine58.TabIndex = 1763
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine57.Location = New System.Drawing.Point(0, 862)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine57.TabIndex = 1762
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine56.Location = New System.Drawing.Point(20, 834)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine56.TabIndex = 1761
        Me.JalnorexLine56.TabStop = False
        '
        'lblKingaku36
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKingaku36.Appearance = Appearance4
        Me.lblKingaku36.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku36.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku36.JustifyFull = True
        Me.lblKingaku36.Location = New System.Drawing.Point(28, 894)
        Me.lblKingaku36.Name = "lblKingaku36"
        Me.lblKingaku36.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku36.TabIndex = 1760
        Me.lblKingaku36.Text = "収入金額"
        '
        'lblKingaku35
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku35.Appearance = Appearance5
        Me.lblKingaku35.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku35.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku35.JustifyFull = True
        Me.lblKingaku35.Location = New System.Drawing.Point(28, 866)
        Me.lblKingaku35.Name = "lblKingaku35"
        Me.lblKingaku35.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku35.TabIndex = 1759
        Me.lblKingaku35.Text = "収入金額総額"
        '
        'lblKingaku32
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKingaku32.Appearance = Appearance6
        Me.lblKingaku32.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku32.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku32.JustifyFull = True
        Me.lblKingaku32.Location = New System.Drawing.Point(28, 782)
        Me.lblKingaku32.Name = "lblKingaku32"
        Me.lblKingaku32.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku32.TabIndex = 1756
        Me.lblKingaku32.Text = "付加価値額"
        '
        'lblKingaku31
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku31.Appearance = Appearance7
        Me.lblKingaku31.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku31.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku31.JustifyFull = True
        Me.lblKingaku31.Location = New System.Drawing.Point(28, 754)
        Me.lblKingaku31.Name = "lblKingaku31"
        Me.lblKingaku31.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku31.TabIndex = 1755
        Me.lblKingaku31.Text = "付加価値額総額"
        '
        'lblNo01
        '
        Me.lblNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo01.IsEllipse = True
        Me.lblNo01.Location = New System.Drawing.Point(684, 374)
        Me.lblNo01.Name = "lblNo01"
        Me.lblNo01.Size = New System.Drawing.Size(20, 20)
        Me.lblNo01.TabIndex = 1754
        Me.lblNo01.TabStop = False
        Me.lblNo01.Text = "1"
        Me.lblNo01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 806)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine55.TabIndex = 1753
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine54.Location = New System.Drawing.Point(20, 778)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine54.TabIndex = 1752
        Me.JalnorexLine54.TabStop = False
        '
        'lblNo34
        '
        Me.lblNo34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo34.IsEllipse = True
        Me.lblNo34.Location = New System.Drawing.Point(160, 838)
        Me.lblNo34.Name = "lblNo34"
        Me.lblNo34.Size = New System.Drawing.Size(20, 20)
        Me.lblNo34.TabIndex = 1744
        Me.lblNo34.TabStop = False
        Me.lblNo34.Text = "34"
        Me.lblNo34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuKingaku
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShotokuKingaku.Appearance = Appearance8
        Me.lblShotokuKingaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingaku.JustifyFull = True
        Me.lblShotokuKingaku.Location = New System.Drawing.Point(28, 724)
        Me.lblShotokuKingaku.Name = "lblShotokuKingaku"
        Me.lblShotokuKingaku.Size = New System.Drawing.Size(124, 22)
        Me.lblShotokuKingaku.TabIndex = 1743
        Me.lblShotokuKingaku.Text = "所得金額"
        '
        'txtKingaku01
        '
        Me.txtKingaku01.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku01.ClearAction = GrapeCity.Win.Input.ClearAction.PredefinedValue
        Me.txtKingaku01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku01.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku01.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku01.Location = New System.Drawing.Point(712, 374)
        Me.txtKingaku01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku01.Name = "txtKingaku01"
        Me.txtKingaku01.ReadOnly = True
        Me.txtKingaku01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetToolTip, GrapeCity.Win.Input.KeyActions.SetToolTip, GrapeCity.Win.Input.KeyActions.SetToolTip, GrapeCity.Win.Input.KeyActions.SetToolTip, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku01.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku01.TabIndex = 72
        Me.txtKingaku01.TabStop = False
        Me.txtKingaku01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku01.Value = Nothing
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine50.Location = New System.Drawing.Point(680, 356)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 390)
        Me.JalnorexLine50.TabIndex = 1739
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine49.Location = New System.Drawing.Point(708, 356)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 390)
        Me.JalnorexLine49.TabIndex = 1738
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine48.Location = New System.Drawing.Point(508, 412)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine48.TabIndex = 1737
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine47.Location = New System.Drawing.Point(20, 720)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine47.TabIndex = 1736
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine46.Location = New System.Drawing.Point(20, 692)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 226)
        Me.JalnorexLine46.TabIndex = 1734
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine45.Location = New System.Drawing.Point(156, 692)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 226)
        Me.JalnorexLine45.TabIndex = 1733
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine44.Location = New System.Drawing.Point(184, 664)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 254)
        Me.JalnorexLine44.TabIndex = 1732
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine42.Location = New System.Drawing.Point(380, 356)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 281)
        Me.JalnorexLine42.TabIndex = 1730
        Me.JalnorexLine42.TabStop = False
        '
        'lblKingaku01
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKingaku01.Appearance = Appearance9
        Me.lblKingaku01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku01.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku01.Location = New System.Drawing.Point(516, 360)
        Me.lblKingaku01.Name = "lblKingaku01"
        Me.lblKingaku01.Size = New System.Drawing.Size(160, 28)
        Me.lblKingaku01.TabIndex = 1728
        Me.lblKingaku01.Text = "前事業年度の法人税割額"
        '
        'lblShotokuZei
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShotokuZei.Appearance = Appearance10
        Me.lblShotokuZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZei.Location = New System.Drawing.Point(3, 698)
        Me.lblShotokuZei.Name = "lblShotokuZei"
        Me.lblShotokuZei.Size = New System.Drawing.Size(16, 44)
        Me.lblShotokuZei.TabIndex = 1724
        Me.lblShotokuZei.Text = "所得割"
        '
        'lblZeigaku
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = Appearance11
        Me.lblZeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku.JustifyFull = True
        Me.lblZeigaku.Location = New System.Drawing.Point(396, 668)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(104, 22)
        Me.lblZeigaku.TabIndex = 1720
        Me.lblZeigaku.Text = "　税額　"
        '
        'lblZeiritsu
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblZeiritsu.Appearance = Appearance12
        Me.lblZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu.Location = New System.Drawing.Point(308, 668)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(76, 22)
        Me.lblZeiritsu.TabIndex = 1719
        Me.lblZeiritsu.Text = "税率( /100)"
        '
        'lblKazeiHyojun
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun.Appearance = Appearance13
        Me.lblKazeiHyojun.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHyojun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun.JustifyFull = True
        Me.lblKazeiHyojun.Location = New System.Drawing.Point(192, 668)
        Me.lblKazeiHyojun.Name = "lblKazeiHyojun"
        Me.lblKazeiHyojun.Size = New System.Drawing.Size(104, 22)
        Me.lblKazeiHyojun.TabIndex = 1718
        Me.lblKazeiHyojun.Text = "　課税標準　"
        '
        'lblKingaku17
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKingaku17.Appearance = Appearance14
        Me.lblKingaku17.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku17.JustifyFull = True
        Me.lblKingaku17.Location = New System.Drawing.Point(8, 360)
        Me.lblKingaku17.Name = "lblKingaku17"
        Me.lblKingaku17.Size = New System.Drawing.Size(212, 22)
        Me.lblKingaku17.TabIndex = 1717
        Me.lblKingaku17.Text = "前事業年度の事業税額"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine40.Location = New System.Drawing.Point(508, 329)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1055)
        Me.JalnorexLine40.TabIndex = 1738
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine39.Location = New System.Drawing.Point(504, 329)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 1053)
        Me.JalnorexLine39.TabIndex = 1712
        Me.JalnorexLine39.TabStop = False
        '
        'lblFrom
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFrom.Appearance = Appearance15
        Me.lblFrom.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblFrom.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrom.Location = New System.Drawing.Point(232, 290)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(32, 26)
        Me.lblFrom.TabIndex = 1709
        Me.lblFrom.Text = "から"
        '
        'lblConj1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblConj1.Appearance = Appearance16
        Me.lblConj1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblConj1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblConj1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConj1.Location = New System.Drawing.Point(504, 290)
        Me.lblConj1.Name = "lblConj1"
        Me.lblConj1.Size = New System.Drawing.Size(12, 26)
        Me.lblConj1.TabIndex = 1707
        Me.lblConj1.Text = "の"
        '
        'lblConj2
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblConj2.Appearance = Appearance17
        Me.lblConj2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblConj2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblConj2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConj2.Location = New System.Drawing.Point(604, 292)
        Me.lblConj2.Name = "lblConj2"
        Me.lblConj2.Size = New System.Drawing.Size(80, 26)
        Me.lblConj2.TabIndex = 1706
        Me.lblConj2.Text = "の予定申告書"
        '
        'lblJigyoNendo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo.Appearance = Appearance18
        Me.lblJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoNendo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblJigyoNendo.JustifyFull = True
        Me.lblJigyoNendo.Location = New System.Drawing.Point(420, 290)
        Me.lblJigyoNendo.Name = "lblJigyoNendo"
        Me.lblJigyoNendo.Size = New System.Drawing.Size(84, 26)
        Me.lblJigyoNendo.TabIndex = 1705
        Me.lblJigyoNendo.Text = "事業年度分"
        '
        'lblJigyoZei
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblJigyoZei.Appearance = Appearance19
        Me.lblJigyoZei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei.Location = New System.Drawing.Point(520, 283)
        Me.lblJigyoZei.Name = "lblJigyoZei"
        Me.lblJigyoZei.Size = New System.Drawing.Size(82, 45)
        Me.lblJigyoZei.TabIndex = 1704
        Me.lblJigyoZei.Text = "道 府 県 民 税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事  　業　  税" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "特別法人事業税"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine20.LineWidth = 2
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 328)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine20.TabIndex = 1702
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine19.LineWidth = 2
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(2, 1055)
        Me.JalnorexLine19.TabIndex = 1698
        Me.JalnorexLine19.TabStop = False
        '
        'txtHeadKeiriName
        '
        Me.txtHeadKeiriName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKeiriName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKeiriName.HighlightText = True
        Me.txtHeadKeiriName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadKeiriName.Location = New System.Drawing.Point(310, 256)
        Me.txtHeadKeiriName.MaxLength = 30
        Me.txtHeadKeiriName.Name = "txtHeadKeiriName"
        Me.txtHeadKeiriName.ReadOnly = True
        Me.txtHeadKeiriName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKeiriName.Size = New System.Drawing.Size(187, 20)
        Me.txtHeadKeiriName.TabIndex = 16
        Me.txtHeadKeiriName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine6.Location = New System.Drawing.Point(246, 231)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 49)
        Me.JalnorexLine6.TabIndex = 1696
        Me.JalnorexLine6.TabStop = False
        '
        'lblHeadKeiriName
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblHeadKeiriName.Appearance = Appearance20
        Me.lblHeadKeiriName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKeiriName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKeiriName.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKeiriName.Location = New System.Drawing.Point(245, 255)
        Me.lblHeadKeiriName.Name = "lblHeadKeiriName"
        Me.lblHeadKeiriName.Size = New System.Drawing.Size(66, 22)
    End Sub

End Class
