Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsC06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim appearance1252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtZeiritsu44
        '
        Me.txtZeiritsu44.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiritsu44.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu44.Name = "txtZeiritsu44"
        Me.txtZeiritsu44.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu44.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiritsu44.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu44.TabIndex = 44
        Me.txtZeiritsu44.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiritsu44.Value = Nothing
        '
        'txtZeiritsu42
        '
        Me.txtZeiritsu42.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeiritsu42.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu42.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZeiritsu42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu42.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu42.Location = New System.Drawing.Point(304, 695)
        Me.txtZeiritsu42.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiritsu42.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu42.Name = "txtZeiritsu42"
        Me.txtZeiritsu42.ReadOnly = True
        Me.txtZeiritsu42.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu42.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiritsu42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu42.TabIndex = 43
        Me.txtZeiritsu42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiritsu42.Value = Nothing
        '
        'txtZeiritsu40
        '
        Me.txtZeiritsu40.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeiritsu40.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu40.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZeiritsu40.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu40.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu40.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu40.Location = New System.Drawing.Point(304, 631)
        Me.txtZeiritsu40.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiritsu40.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu40.Name = "txtZeiritsu40"
        Me.txtZeiritsu40.ReadOnly = True
        Me.txtZeiritsu40.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu40.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiritsu40.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu40.TabIndex = 42
        Me.txtZeiritsu40.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiritsu40.Value = Nothing
        '
        'txtZeiritsu38
        '
        Me.txtZeiritsu38.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeiritsu38.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu38.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZeiritsu38.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu38.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu38.Location = New System.Drawing.Point(304, 567)
        Me.txtZeiritsu38.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiritsu38.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu38.Name = "txtZeiritsu38"
        Me.txtZeiritsu38.ReadOnly = True
        Me.txtZeiritsu38.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu38.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiritsu38.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu38.TabIndex = 41
        Me.txtZeiritsu38.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiritsu38.Value = Nothing
        '
        'txtZeiritsu36
        '
        Me.txtZeiritsu36.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeiritsu36.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu36.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZeiritsu36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu36.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu36.Location = New System.Drawing.Point(304, 503)
        Me.txtZeiritsu36.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiritsu36.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu36.Name = "txtZeiritsu36"
        Me.txtZeiritsu36.ReadOnly = True
        Me.txtZeiritsu36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu36.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiritsu36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu36.TabIndex = 40
        Me.txtZeiritsu36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiritsu36.Value = Nothing
        '
        'txtZeiritsu35
        '
        Me.txtZeiritsu35.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeiritsu35.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu35.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZeiritsu35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu35.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu35.Location = New System.Drawing.Point(304, 471)
        Me.txtZeiritsu35.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiritsu35.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu35.Name = "txtZeiritsu35"
        Me.txtZeiritsu35.ReadOnly = True
        Me.txtZeiritsu35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu35.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiritsu35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu35.TabIndex = 39
        Me.txtZeiritsu35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiritsu35.Value = Nothing
        '
        'txtHojinShinkokuShurui
        '
        Me.txtHojinShinkokuShurui.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinShinkokuShurui.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinShinkokuShurui.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinShinkokuShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinShinkokuShurui.Location = New System.Drawing.Point(742, 1476)
        Me.txtHojinShinkokuShurui.Name = "txtHojinShinkokuShurui"
        Me.txtHojinShinkokuShurui.ReadOnly = True
        Me.txtHojinShinkokuShurui.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinShinkokuShurui.Size = New System.Drawing.Size(49, 20)
        Me.txtHojinShinkokuShurui.TabIndex = 75
        Me.txtHojinShinkokuShurui.TabStop = False
        Me.txtHojinShinkokuShurui.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKampuKinyuYokinName
        '
        Me.txtKampuKinyuYokinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!)
        Me.txtKampuKinyuYokinName.HighlightText = True
        Me.txtKampuKinyuYokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuYokinName.Location = New System.Drawing.Point(695, 1647)
        Me.txtKampuKinyuYokinName.MaxLength = 4
        Me.txtKampuKinyuYokinName.Name = "txtKampuKinyuYokinName"
        Me.txtKampuKinyuYokinName.ReadOnly = True
        Me.txtKampuKinyuYokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuYokinName.Size = New System.Drawing.Size(36, 16)
        Me.txtKampuKinyuYokinName.TabIndex = 72
        Me.txtKampuKinyuYokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtEnchoJigyoZei
        '
        Me.txtEnchoJigyoZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoJigyoZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoJigyoZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEnchoJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEnchoJigyoZei.Location = New System.Drawing.Point(745, 1442)
        Me.txtEnchoJigyoZei.Name = "txtEnchoJigyoZei"
        Me.txtEnchoJigyoZei.ReadOnly = True
        Me.txtEnchoJigyoZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEnchoJigyoZei.Size = New System.Drawing.Size(19, 20)
        Me.txtEnchoJigyoZei.TabIndex = 73
        Me.txtEnchoJigyoZei.TabStop = False
        Me.txtEnchoJigyoZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtEnchoHojinZei
        '
        Me.txtEnchoHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEnchoHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEnchoHojinZei.Location = New System.Drawing.Point(803, 1442)
        Me.txtEnchoHojinZei.Name = "txtEnchoHojinZei"
        Me.txtEnchoHojinZei.ReadOnly = True
        Me.txtEnchoHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEnchoHojinZei.Size = New System.Drawing.Size(19, 20)
        Me.txtEnchoHojinZei.TabIndex = 74
        Me.txtEnchoHojinZei.TabStop = False
        Me.txtEnchoHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKokugaiKanren
        '
        Me.txtKokugaiKanren.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokugaiKanren.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokugaiKanren.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokugaiKanren.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokugaiKanren.Location = New System.Drawing.Point(803, 1577)
        Me.txtKokugaiKanren.Name = "txtKokugaiKanren"
        Me.txtKokugaiKanren.ReadOnly = True
        Me.txtKokugaiKanren.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokugaiKanren.Size = New System.Drawing.Size(19, 20)
        Me.txtKokugaiKanren.TabIndex = 79
        Me.txtKokugaiKanren.TabStop = False
        Me.txtKokugaiKanren.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKanpuchukanNofuGakuNo
        '
        Me.lblKanpuchukanNofuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuchukanNofuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKanpuchukanNofuGakuNo.IsEllipse = True
        Me.lblKanpuchukanNofuGakuNo.Location = New System.Drawing.Point(364, 1626)
        Me.lblKanpuchukanNofuGakuNo.Name = "lblKanpuchukanNofuGakuNo"
        Me.lblKanpuchukanNofuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKanpuchukanNofuGakuNo.TabIndex = 2129
        Me.lblKanpuchukanNofuGakuNo.TabStop = False
        Me.lblKanpuchukanNofuGakuNo.Text = "72"
        Me.lblKanpuchukanNofuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKozaBango
        '
        appearance1252.TextVAlignAsString = "Middle"
        Me.lblKozaBango.Appearance = appearance1252
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKozaBango.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.Location = New System.Drawing.Point(640, 1645)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(103, 23)
        Me.lblKozaBango.TabIndex = 2127
        Me.lblKozaBango.Text = "口座番号(　　　　)"
        '
        'txtKampuKinyuKozaNumber
        '
        Me.txtKampuKinyuKozaNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuKozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.txtKampuKinyuKozaNumber.HighlightText = True
        Me.txtKampuKinyuKozaNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuKozaNumber.Location = New System.Drawing.Point(743, 1647)
        Me.txtKampuKinyuKozaNumber.MaxLength = 13
        Me.txtKampuKinyuKozaNumber.Name = "txtKampuKinyuKozaNumber"
        Me.txtKampuKinyuKozaNumber.ReadOnly = True
        Me.txtKampuKinyuKozaNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuKozaNumber.Size = New System.Drawing.Size(80, 16)
        Me.txtKampuKinyuKozaNumber.TabIndex = 73
        Me.txtKampuKinyuKozaNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblShiten
        '
        appearance1253.TextVAlignAsString = "Middle"
        Me.lblShiten.Appearance = appearance1253
        Me.lblShiten.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiten.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiten.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiten.Location = New System.Drawing.Point(798, 1625)
        Me.lblShiten.Name = "lblShiten"
        Me.lblShiten.Size = New System.Drawing.Size(28, 22)
        Me.lblShiten.TabIndex = 2124
        Me.lblShiten.Text = "支店"
        '
        'lblBank
        '
        appearance1254.TextVAlignAsString = "Middle"
        Me.lblBank.Appearance = appearance1254
        Me.lblBank.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBank.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBank.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBank.Location = New System.Drawing.Point(798, 1612)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(28, 16)
        Me.lblBank.TabIndex = 2123
        Me.lblBank.Text = "銀行"
        '
        'JalnorexLine168
        '
        Me.JalnorexLine168.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横
        Me.JalnorexLine168.Location = New System.Drawing.Point(528, 1235)
        Me.JalnorexLine168.Name = "JalnorexLine168"
        Me.JalnorexLine168.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine168.TabIndex = 2114
        Me.JalnorexLine168.TabStop = False
        '
        'lblKingaku73
        '
        appearance1255.TextVAlignAsString = "Middle"
        Me.lblKingaku73.Appearance = appearance1255
        Me.lblKingaku73.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku73.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku73.JustifyFull = True
        Me.lblKingaku73.Location = New System.Drawing.Point(187, 1608)
        Me.lblKingaku73.Name = "lblKingaku73"
        Me.lblKingaku73.Size = New System.Drawing.Size(167, 58)
        Me.lblKingaku73.TabIndex = 2113
        Me.lblKingaku73.Text = "中間納付額"
        '
        'SubsidyClaimLabel
        '
        appearance1256.TextHAlignAsString = "Center"
        appearance1256.TextVAlignAsString = "Middle"
        Me.SubsidyClaimLabel.Appearance = appearance1256
        Me.SubsidyClaimLabel.BackColorInternal = System.Drawing.Color.Transparent
        Me.SubsidyClaimLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.SubsidyClaimLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SubsidyClaimLabel.JustifyFull = True
        Me.SubsidyClaimLabel.Location = New System.Drawing.Point(4, 1608)
        Me.SubsidyClaimLabel.Name = "SubsidyClaimLabel"
        Me.SubsidyClaimLabel.Size = New System.Drawing.Size(172, 58)
        Me.SubsidyClaimLabel.TabIndex = 2111
        Me.SubsidyClaimLabel.Text = "還付請求"
        '
        'lblNo27
        '
        Me.lblNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo27.IsEllipse = True
        Me.lblNo27.Location = New System.Drawing.Point(684, 1242)
        Me.lblNo27.Name = "lblNo27"
        Me.lblNo27.Size = New System.Drawing.Size(20, 20)
        Me.lblNo27.TabIndex = 2078
        Me.lblNo27.TabStop = False
        Me.lblNo27.Text = "27"
        Me.lblNo27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo26
        '
        Me.lblNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo26.IsEllipse = True
        Me.lblNo26.Location = New System.Drawing.Point(684, 1209)
        Me.lblNo26.Name = "lblNo26"
        Me.lblNo26.Size = New System.Drawing.Size(20, 20)
        Me.lblNo26.TabIndex = 2077
        Me.lblNo26.TabStop = False
        Me.lblNo26.Text = "26"
        Me.lblNo26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku27Calc26
        '
        Me.lblKingaku27Calc26.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku27Calc26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku27Calc26.IsEllipse = True
        Me.lblKingaku27Calc26.Location = New System.Drawing.Point(584, 1254)
        Me.lblKingaku27Calc26.Name = "lblKingaku27Calc26"
        Me.lblKingaku27Calc26.Size = New System.Drawing.Size(12, 12)
        Me.lblKingaku27Calc26.TabIndex = 2076
        Me.lblKingaku27Calc26.TabStop = False
        Me.lblKingaku27Calc26.Text = "26"
        Me.lblKingaku27Calc26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtZeigaku27
        '
        Me.txtZeigaku27.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku27.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZeigaku27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtZeigaku27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku27.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtZeigaku27.Location = New System.Drawing.Point(612, 1248)
        Me.txtZeigaku27.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeigaku27.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku27.Name = "txtZeigaku27"
        Me.txtZeigaku27.ReadOnly = True
        Me.txtZeigaku27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigaku27.Size = New System.Drawing.Size(40, 20)
        Me.txtZeigaku27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku27.TabIndex = 37
        Me.txtZeigaku27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigaku27.Value = Nothing
        '
        'lblKingaku27Calc
        '
        appearance1257.TextHAlignAsString = "Right"
        appearance1257.TextVAlignAsString = "Middle"
        Me.lblKingaku27Calc.Appearance = appearance1257
        Me.lblKingaku27Calc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku27Calc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku27Calc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku27Calc.Location = New System.Drawing.Point(532, 1254)
        Me.lblKingaku27Calc.Name = "lblKingaku27Calc"
        Me.lblKingaku27Calc.Size = New System.Drawing.Size(148, 14)
        Me.lblKingaku27Calc.TabIndex = 2074
        Me.lblKingaku27Calc.Text = "×       /100"
        '
        'lblKingaku27
        '
        appearance1258.TextVAlignAsString = "Middle"
        Me.lblKingaku27.Appearance = appearance1258
        Me.lblKingaku27.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku27.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku27.Location = New System.Drawing.Point(529, 1237)
        Me.lblKingaku27.Name = "lblKingaku27"
        Me.lblKingaku27.Size = New System.Drawing.Size(148, 12)
        Me.lblKingaku27.TabIndex = 2072
        Me.lblKingaku27.Text = "同上に対する税額"
        '
        'lblKingaku25Calc24
        '
        Me.lblKingaku25Calc24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku25Calc24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku25Calc24.IsEllipse = True
        Me.lblKingaku25Calc24.Location = New System.Drawing.Point(584, 1187)
        Me.lblKingaku25Calc24.Name = "lblKingaku25Calc24"
        Me.lblKingaku25Calc24.Size = New System.Drawing.Size(12, 12)
        Me.lblKingaku25Calc24.TabIndex = 2071
        Me.lblKingaku25Calc24.TabStop = False
        Me.lblKingaku25Calc24.Text = "24"
        Me.lblKingaku25Calc24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtZeigaku25
        '
        Me.txtZeigaku25.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku25.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZeigaku25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtZeigaku25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku25.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtZeigaku25.Location = New System.Drawing.Point(611, 1181)
        Me.txtZeigaku25.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeigaku25.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku25.Name = "txtZeigaku25"
        Me.txtZeigaku25.ReadOnly = True
        Me.txtZeigaku25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigaku25.Size = New System.Drawing.Size(40, 20)
        Me.txtZeigaku25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku25.TabIndex = 36
        Me.txtZeigaku25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigaku25.Value = Nothing
        '
        'lblKingaku25Calc
        '
        appearance1259.TextHAlignAsString = "Right"
        appearance1259.TextVAlignAsString = "Middle"
        Me.lblKingaku25Calc.Appearance = appearance1259
        Me.lblKingaku25Calc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku25Calc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku25Calc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku25Calc.Location = New System.Drawing.Point(532, 1188)
    End Sub

End Class
End Namespace
