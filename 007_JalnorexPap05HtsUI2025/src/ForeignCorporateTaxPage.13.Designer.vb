Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x02))
        Dim SheetToolTipDataCollection22 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'shtGensan
        '
        Me.shtGensan.Location = New System.Drawing.Point(0, 0)
        Me.shtGensan.Name = "shtGensan"
        Me.shtGensan.Size = New System.Drawing.Size(420, 368)
        Me.shtGensan.TabIndex = 0
        Me.shtGensan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdKasan
        '
        Me.dgdKasan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKasan.Controls.Add(Me.shtKasan)
        Me.dgdKasan.KeepHighlighted = False
        Me.dgdKasan.Location = New System.Drawing.Point(404, 266)
        Me.dgdKasan.Name = "dgdKasan"
        Me.dgdKasan.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKasan.ShowTabs = False
        Me.dgdKasan.Size = New System.Drawing.Size(420, 322)
        Me.dgdKasan.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKasan.TabIndex = 15
        '
        'shtKasan
        '
        Me.shtKasan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKasan.CustomToolTipInfo = SheetToolTipDataCollection22
        Me.shtKasan.Data = CType(resources.GetObject("shtKasan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKasan.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.CellHelp
        Me.shtKasan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKasan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKasan.Location = New System.Drawing.Point(0, 0)
        Me.shtKasan.Name = "shtKasan"
        Me.shtKasan.Size = New System.Drawing.Size(420, 322)
        Me.shtKasan.TabIndex = 0
        Me.shtKasan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblChihoSashihikiKojoForeignHojinZei2
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblChihoSashihikiKojoForeignHojinZei2.Appearance = Appearance11
        Me.lblChihoSashihikiKojoForeignHojinZei2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoSashihikiKojoForeignHojinZei2.JustifyPaddingLeft = 1
        Me.lblChihoSashihikiKojoForeignHojinZei2.JustifyPaddingRight = 1
        Me.lblChihoSashihikiKojoForeignHojinZei2.Location = New System.Drawing.Point(73, 1344)
        Me.lblChihoSashihikiKojoForeignHojinZei2.Name = "lblChihoSashihikiKojoForeignHojinZei2"
        Me.lblChihoSashihikiKojoForeignHojinZei2.Size = New System.Drawing.Size(68, 28)
        Me.lblChihoSashihikiKojoForeignHojinZei2.TabIndex = 915
        Me.lblChihoSashihikiKojoForeignHojinZei2.Text = "(47)－(48)"
        '
        'txtChihoSashihikiKojoForeignHojinZei
        '
        Me.txtChihoSashihikiKojoForeignHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoSashihikiKojoForeignHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoSashihikiKojoForeignHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtChihoSashihikiKojoForeignHojinZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtChihoSashihikiKojoForeignHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoSashihikiKojoForeignHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoSashihikiKojoForeignHojinZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoSashihikiKojoForeignHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoSashihikiKojoForeignHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoSashihikiKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoSashihikiKojoForeignHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoSashihikiKojoForeignHojinZei.Location = New System.Drawing.Point(235, 1332)
        Me.txtChihoSashihikiKojoForeignHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoSashihikiKojoForeignHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoSashihikiKojoForeignHojinZei.Name = "txtChihoSashihikiKojoForeignHojinZei"
        Me.txtChihoSashihikiKojoForeignHojinZei.ReadOnly = True
        Me.txtChihoSashihikiKojoForeignHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoSashihikiKojoForeignHojinZei.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoSashihikiKojoForeignHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoSashihikiKojoForeignHojinZei.TabIndex = 15
        Me.txtChihoSashihikiKojoForeignHojinZei.TabStop = False
        Me.txtChihoSashihikiKojoForeignHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihoSashihikiKojoForeignHojinZei.Value = Nothing
        '
        'lblChihoSashihikiKojoForeignHojinZei1
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblChihoSashihikiKojoForeignHojinZei1.Appearance = Appearance12
        Me.lblChihoSashihikiKojoForeignHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoSashihikiKojoForeignHojinZei1.JustifyFull = True
        Me.lblChihoSashihikiKojoForeignHojinZei1.JustifyPaddingLeft = 1
        Me.lblChihoSashihikiKojoForeignHojinZei1.JustifyPaddingRight = 1
        Me.lblChihoSashihikiKojoForeignHojinZei1.Location = New System.Drawing.Point(6, 1319)
        Me.lblChihoSashihikiKojoForeignHojinZei1.Name = "lblChihoSashihikiKojoForeignHojinZei1"
        Me.lblChihoSashihikiKojoForeignHojinZei1.Size = New System.Drawing.Size(198, 26)
        Me.lblChihoSashihikiKojoForeignHojinZei1.TabIndex = 913
        Me.lblChihoSashihikiKojoForeignHojinZei1.Text = "差引控除対象外国法人税額"
        '
        'lblChihoHojinzeiKojoGendogaku2
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblChihoHojinzeiKojoGendogaku2.Appearance = Appearance13
        Me.lblChihoHojinzeiKojoGendogaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinzeiKojoGendogaku2.JustifyPaddingLeft = 1
        Me.lblChihoHojinzeiKojoGendogaku2.JustifyPaddingRight = 1
        Me.lblChihoHojinzeiKojoGendogaku2.Location = New System.Drawing.Point(91, 1276)
        Me.lblChihoHojinzeiKojoGendogaku2.Name = "lblChihoHojinzeiKojoGendogaku2"
        Me.lblChihoHojinzeiKojoGendogaku2.Size = New System.Drawing.Size(27, 28)
        Me.lblChihoHojinzeiKojoGendogaku2.TabIndex = 912
        Me.lblChihoHojinzeiKojoGendogaku2.Text = "(17)"
        '
        'lblChihoHojinzeiKojoGendogaku1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblChihoHojinzeiKojoGendogaku1.Appearance = Appearance1
        Me.lblChihoHojinzeiKojoGendogaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinzeiKojoGendogaku1.JustifyFull = True
        Me.lblChihoHojinzeiKojoGendogaku1.JustifyPaddingLeft = 1
        Me.lblChihoHojinzeiKojoGendogaku1.JustifyPaddingRight = 1
        Me.lblChihoHojinzeiKojoGendogaku1.Location = New System.Drawing.Point(6, 1251)
        Me.lblChihoHojinzeiKojoGendogaku1.Name = "lblChihoHojinzeiKojoGendogaku1"
        Me.lblChihoHojinzeiKojoGendogaku1.Size = New System.Drawing.Size(198, 26)
        Me.lblChihoHojinzeiKojoGendogaku1.TabIndex = 911
        Me.lblChihoHojinzeiKojoGendogaku1.Text = "法人税の控除限度額"
        '
        'txtChihoHojinzeiKojoGendogaku
        '
        Me.txtChihoHojinzeiKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoHojinzeiKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinzeiKojoGendogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtChihoHojinzeiKojoGendogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtChihoHojinzeiKojoGendogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoHojinzeiKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoHojinzeiKojoGendogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoHojinzeiKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoHojinzeiKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinzeiKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoHojinzeiKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoHojinzeiKojoGendogaku.Location = New System.Drawing.Point(235, 1264)
        Me.txtChihoHojinzeiKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinzeiKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinzeiKojoGendogaku.Name = "txtChihoHojinzeiKojoGendogaku"
        Me.txtChihoHojinzeiKojoGendogaku.ReadOnly = True
        Me.txtChihoHojinzeiKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoHojinzeiKojoGendogaku.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoHojinzeiKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinzeiKojoGendogaku.TabIndex = 15
        Me.txtChihoHojinzeiKojoGendogaku.TabStop = False
        Me.txtChihoHojinzeiKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihoHojinzeiKojoGendogaku.Value = Nothing
        '
        'txtTokiKojoKingaku
        '
        Me.txtTokiKojoKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtTokiKojoKingaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtTokiKojoKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoKingaku.Location = New System.Drawing.Point(235, 1105)
        Me.txtTokiKojoKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoKingaku.Name = "txtTokiKojoKingaku"
        Me.txtTokiKojoKingaku.ReadOnly = True
        Me.txtTokiKojoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoKingaku.Size = New System.Drawing.Size(124, 21)
        Me.txtTokiKojoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoKingaku.TabIndex = 3
        Me.txtTokiKojoKingaku.TabStop = False
        Me.txtTokiKojoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiKojoKingaku.Value = Nothing
        '
        'txtHo69jyo3KoKojoKingaku
        '
        Me.txtHo69jyo3KoKojoKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHo69jyo3KoKojoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHo69jyo3KoKojoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtHo69jyo3KoKojoKingaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtHo69jyo3KoKojoKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHo69jyo3KoKojoKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHo69jyo3KoKojoKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHo69jyo3KoKojoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHo69jyo3KoKojoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHo69jyo3KoKojoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHo69jyo3KoKojoKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHo69jyo3KoKojoKingaku.Location = New System.Drawing.Point(235, 961)
        Me.txtHo69jyo3KoKojoKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHo69jyo3KoKojoKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHo69jyo3KoKojoKingaku.Name = "txtHo69jyo3KoKojoKingaku"
        Me.txtHo69jyo3KoKojoKingaku.ReadOnly = True
        Me.txtHo69jyo3KoKojoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHo69jyo3KoKojoKingaku.Size = New System.Drawing.Size(124, 21)
        Me.txtHo69jyo3KoKojoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHo69jyo3KoKojoKingaku.TabIndex = 3
        Me.txtHo69jyo3KoKojoKingaku.TabStop = False
        Me.txtHo69jyo3KoKojoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHo69jyo3KoKojoKingaku.Value = Nothing
        '
        'txtHo69jyo2KoKojoKingaku
        '
        Me.txtHo69jyo2KoKojoKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHo69jyo2KoKojoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHo69jyo2KoKojoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtHo69jyo2KoKojoKingaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtHo69jyo2KoKojoKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHo69jyo2KoKojoKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHo69jyo2KoKojoKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHo69jyo2KoKojoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHo69jyo2KoKojoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHo69jyo2KoKojoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHo69jyo2KoKojoKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHo69jyo2KoKojoKingaku.Location = New System.Drawing.Point(235, 915)
        Me.txtHo69jyo2KoKojoKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHo69jyo2KoKojoKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHo69jyo2KoKojoKingaku.Name = "txtHo69jyo2KoKojoKingaku"
        Me.txtHo69jyo2KoKojoKingaku.ReadOnly = True
        Me.txtHo69jyo2KoKojoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHo69jyo2KoKojoKingaku.Size = New System.Drawing.Size(124, 21)
        Me.txtHo69jyo2KoKojoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHo69jyo2KoKojoKingaku.TabIndex = 3
        Me.txtHo69jyo2KoKojoKingaku.TabStop = False
        Me.txtHo69jyo2KoKojoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHo69jyo2KoKojoKingaku.Value = Nothing
        '
        'txtHo69jyo1KoKojoKingaku
        '
        Me.txtHo69jyo1KoKojoKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHo69jyo1KoKojoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHo69jyo1KoKojoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtHo69jyo1KoKojoKingaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtHo69jyo1KoKojoKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHo69jyo1KoKojoKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHo69jyo1KoKojoKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHo69jyo1KoKojoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHo69jyo1KoKojoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHo69jyo1KoKojoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHo69jyo1KoKojoKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHo69jyo1KoKojoKingaku.Location = New System.Drawing.Point(235, 867)
        Me.txtHo69jyo1KoKojoKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHo69jyo1KoKojoKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHo69jyo1KoKojoKingaku.Name = "txtHo69jyo1KoKojoKingaku"
        Me.txtHo69jyo1KoKojoKingaku.ReadOnly = True
        Me.txtHo69jyo1KoKojoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHo69jyo1KoKojoKingaku.Size = New System.Drawing.Size(124, 21)
        Me.txtHo69jyo1KoKojoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHo69jyo1KoKojoKingaku.TabIndex = 3
        Me.txtHo69jyo1KoKojoKingaku.TabStop = False
        Me.txtHo69jyo1KoKojoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHo69jyo1KoKojoKingaku.Value = Nothing
        '
        'txtChihoTokiKojoForeignHojinZei
        '
        Me.txtChihoTokiKojoForeignHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoTokiKojoForeignHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoTokiKojoForeignHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtChihoTokiKojoForeignHojinZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtChihoTokiKojoForeignHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoTokiKojoForeignHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoTokiKojoForeignHojinZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoTokiKojoForeignHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoTokiKojoForeignHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoTokiKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoTokiKojoForeignHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoTokiKojoForeignHojinZei.Location = New System.Drawing.Point(235, 1196)
        Me.txtChihoTokiKojoForeignHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoTokiKojoForeignHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoTokiKojoForeignHojinZei.Name = "txtChihoTokiKojoForeignHojinZei"
        Me.txtChihoTokiKojoForeignHojinZei.ReadOnly = True
        Me.txtChihoTokiKojoForeignHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoTokiKojoForeignHojinZei.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoTokiKojoForeignHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoTokiKojoForeignHojinZei.TabIndex = 14
        Me.txtChihoTokiKojoForeignHojinZei.TabStop = False
        Me.txtChihoTokiKojoForeignHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihoTokiKojoForeignHojinZei.Value = Nothing
        '
        'lblChihoTokiKojoForeignHojinZei2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblChihoTokiKojoForeignHojinZei2.Appearance = Appearance2
        Me.lblChihoTokiKojoForeignHojinZei2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoTokiKojoForeignHojinZei2.JustifyPaddingLeft = 1
        Me.lblChihoTokiKojoForeignHojinZei2.JustifyPaddingRight = 1
        Me.lblChihoTokiKojoForeignHojinZei2.Location = New System.Drawing.Point(93, 1208)
        Me.lblChihoTokiKojoForeignHojinZei2.Name = "lblChihoTokiKojoForeignHojinZei2"
        Me.lblChihoTokiKojoForeignHojinZei2.Size = New System.Drawing.Size(20, 28)
        Me.lblChihoTokiKojoForeignHojinZei2.TabIndex = 903
        Me.lblChihoTokiKojoForeignHojinZei2.Text = "(1)"
        '
        'lblChihoTokiKojoForeignHojinZei1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblChihoTokiKojoForeignHojinZei1.Appearance = Appearance3
        Me.lblChihoTokiKojoForeignHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoTokiKojoForeignHojinZei1.JustifyFull = True
        Me.lblChihoTokiKojoForeignHojinZei1.JustifyPaddingLeft = 1
        Me.lblChihoTokiKojoForeignHojinZei1.JustifyPaddingRight = 1
        Me.lblChihoTokiKojoForeignHojinZei1.Location = New System.Drawing.Point(6, 1183)
        Me.lblChihoTokiKojoForeignHojinZei1.Name = "lblChihoTokiKojoForeignHojinZei1"
        Me.lblChihoTokiKojoForeignHojinZei1.Size = New System.Drawing.Size(198, 26)
        Me.lblChihoTokiKojoForeignHojinZei1.TabIndex = 902
        Me.lblChihoTokiKojoForeignHojinZei1.Text = "当期の控除対象外国法人税額"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine64.Location = New System.Drawing.Point(1, 1309)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine64.TabIndex = 901
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine63.Location = New System.Drawing.Point(1, 1241)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine63.TabIndex = 900
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine61.Location = New System.Drawing.Point(497, 1223)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(30, 1)
        Me.JalnorexLine61.TabIndex = 898
        Me.JalnorexLine61.TabStop = False
        '
        'lblChihoChihoHojinzeiKojoGendogaku4
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblChihoChihoHojinzeiKojoGendogaku4.Appearance = Appearance4
        Me.lblChihoChihoHojinzeiKojoGendogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChihoHojinzeiKojoGendogaku4.JustifyPaddingLeft = 1
        Me.lblChihoChihoHojinzeiKojoGendogaku4.JustifyPaddingRight = 1
        Me.lblChihoChihoHojinzeiKojoGendogaku4.Location = New System.Drawing.Point(494, 1226)
        Me.lblChihoChihoHojinzeiKojoGendogaku4.Name = "lblChihoChihoHojinzeiKojoGendogaku4"
        Me.lblChihoChihoHojinzeiKojoGendogaku4.Size = New System.Drawing.Size(36, 14)
        Me.lblChihoChihoHojinzeiKojoGendogaku4.TabIndex = 899
        Me.lblChihoChihoHojinzeiKojoGendogaku4.Text = "(9)"
        '
        'lblChihoChihoHojinzeiKojoGendogaku3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblChihoChihoHojinzeiKojoGendogaku3.Appearance = Appearance5
        Me.lblChihoChihoHojinzeiKojoGendogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChihoHojinzeiKojoGendogaku3.JustifyPaddingLeft = 1
        Me.lblChihoChihoHojinzeiKojoGendogaku3.JustifyPaddingRight = 1
        Me.lblChihoChihoHojinzeiKojoGendogaku3.Location = New System.Drawing.Point(497, 1207)
        Me.lblChihoChihoHojinzeiKojoGendogaku3.Name = "lblChihoChihoHojinzeiKojoGendogaku3"
        Me.lblChihoChihoHojinzeiKojoGendogaku3.Size = New System.Drawing.Size(30, 18)
        Me.lblChihoChihoHojinzeiKojoGendogaku3.TabIndex = 897
        Me.lblChihoChihoHojinzeiKojoGendogaku3.Text = "(16)"
        '
        'lblChihoChihoHojinzeiKojoGendogaku2
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Top"
        Me.lblChihoChihoHojinzeiKojoGendogaku2.Appearance = Appearance6
        Me.lblChihoChihoHojinzeiKojoGendogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChihoHojinzeiKojoGendogaku2.Location = New System.Drawing.Point(451, 1219)
        Me.lblChihoChihoHojinzeiKojoGendogaku2.Name = "lblChihoChihoHojinzeiKojoGendogaku2"
        Me.lblChihoChihoHojinzeiKojoGendogaku2.Size = New System.Drawing.Size(48, 12)
        Me.lblChihoChihoHojinzeiKojoGendogaku2.TabIndex = 896
        Me.lblChihoChihoHojinzeiKojoGendogaku2.Text = "(51) ×"
        '
        'txtChihoForeignZeiKojogaku
        '
        Me.txtChihoForeignZeiKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoForeignZeiKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoForeignZeiKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtChihoForeignZeiKojogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtChihoForeignZeiKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoForeignZeiKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoForeignZeiKojogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoForeignZeiKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoForeignZeiKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoForeignZeiKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoForeignZeiKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoForeignZeiKojogaku.Location = New System.Drawing.Point(666, 1468)
        Me.txtChihoForeignZeiKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoForeignZeiKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoForeignZeiKojogaku.Name = "txtChihoForeignZeiKojogaku"
        Me.txtChihoForeignZeiKojogaku.ReadOnly = True
        Me.txtChihoForeignZeiKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoForeignZeiKojogaku.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoForeignZeiKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoForeignZeiKojogaku.TabIndex = 17
        Me.txtChihoForeignZeiKojogaku.TabStop = False
        Me.txtChihoForeignZeiKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihoForeignZeiKojogaku.Value = Nothing
        '
        'txtChihoChihoHojinzeiKojoGendogaku
        '
        Me.txtChihoChihoHojinzeiKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoChihoHojinzeiKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoChihoHojinzeiKojoGendogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToSystemContents
        Me.txtChihoChihoHojinzeiKojoGendogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
        Me.txtChihoChihoHojinzeiKojoGendogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoChihoHojinzeiKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoChihoHojinzeiKojoGendogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoChihoHojinzeiKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoChihoHojinzeiKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoChihoHojinzeiKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoChihoHojinzeiKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoChihoHojinzeiKojoGendogaku.Location = New System.Drawing.Point(666, 1196)
        Me.txtChihoChihoHojinzeiKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class
End Namespace
