Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.txtHakenmotoRodoTime4.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime4.Name = "txtHakenmotoRodoTime4"
        Me.txtHakenmotoRodoTime4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoTime4.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoTime4.TabIndex = 23
        Me.txtHakenmotoRodoTime4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime4.Value = Nothing
        '
        'txtHakenmotoShiharaiGaku4
        '
        Me.txtHakenmotoShiharaiGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtHakenmotoShiharaiGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoShiharaiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku4.Location = New System.Drawing.Point(336, 263)
        Me.txtHakenmotoShiharaiGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, Integer.MinValue})
        Me.txtHakenmotoShiharaiGaku4.Name = "txtHakenmotoShiharaiGaku4"
        Me.txtHakenmotoShiharaiGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoShiharaiGaku4.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoShiharaiGaku4.TabIndex = 21
        Me.txtHakenmotoShiharaiGaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku4.Value = Nothing
        '
        'txtHakenmotoAddress4
        '
        Me.txtHakenmotoAddress4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress4.HighlightText = True
        Me.txtHakenmotoAddress4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoAddress4.IsScaleChanging = False
        Me.txtHakenmotoAddress4.Location = New System.Drawing.Point(146, 240)
        Me.txtHakenmotoAddress4.MaxLength = 20
        Me.txtHakenmotoAddress4.MaxRow = 2
        Me.txtHakenmotoAddress4.Name = "txtHakenmotoAddress4"
        Me.txtHakenmotoAddress4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress4.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress4.TabIndex = 20
        Me.txtHakenmotoAddress4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoName4
        '
        Me.txtHakenmotoName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName4.HighlightText = True
        Me.txtHakenmotoName4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoName4.IsScaleChanging = False
        Me.txtHakenmotoName4.Location = New System.Drawing.Point(7, 240)
        Me.txtHakenmotoName4.MaxLength = 16
        Me.txtHakenmotoName4.MaxRow = 2
        Me.txtHakenmotoName4.Name = "txtHakenmotoName4"
        Me.txtHakenmotoName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName4.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName4.TabIndex = 19
        Me.txtHakenmotoName4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoBiko2_3
        '
        Me.txtHakenmotoBiko2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_3.HighlightText = True
        Me.txtHakenmotoBiko2_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoBiko2_3.IsScaleChanging = False
        Me.txtHakenmotoBiko2_3.Location = New System.Drawing.Point(619, 190)
        Me.txtHakenmotoBiko2_3.MaxLength = 14
        Me.txtHakenmotoBiko2_3.MaxRow = 2
        Me.txtHakenmotoBiko2_3.Name = "txtHakenmotoBiko2_3"
        Me.txtHakenmotoBiko2_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_3.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_3.TabIndex = 18
        Me.txtHakenmotoBiko2_3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(466, 211)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine14.TabIndex = 1006
        Me.JalnorexLine14.TabStop = False
        '
        'txtHakenmotoRodoTime3
        '
        Me.txtHakenmotoRodoTime3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtHakenmotoRodoTime3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoTime3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime3.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime3.Location = New System.Drawing.Point(468, 213)
        Me.txtHakenmotoRodoTime3.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime3.Name = "txtHakenmotoRodoTime3"
        Me.txtHakenmotoRodoTime3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoTime3.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoTime3.TabIndex = 17
        Me.txtHakenmotoRodoTime3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime3.Value = Nothing
        '
        'txtHakenmotoShiharaiGaku3
        '
        Me.txtHakenmotoShiharaiGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtHakenmotoShiharaiGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoShiharaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku3.Location = New System.Drawing.Point(336, 213)
        Me.txtHakenmotoShiharaiGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, Integer.MinValue})
        Me.txtHakenmotoShiharaiGaku3.Name = "txtHakenmotoShiharaiGaku3"
        Me.txtHakenmotoShiharaiGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoShiharaiGaku3.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoShiharaiGaku3.TabIndex = 15
        Me.txtHakenmotoShiharaiGaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku3.Value = Nothing
        '
        'txtHakenmotoAddress3
        '
        Me.txtHakenmotoAddress3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress3.HighlightText = True
        Me.txtHakenmotoAddress3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoAddress3.IsScaleChanging = False
        Me.txtHakenmotoAddress3.Location = New System.Drawing.Point(146, 190)
        Me.txtHakenmotoAddress3.MaxLength = 20
        Me.txtHakenmotoAddress3.MaxRow = 2
        Me.txtHakenmotoAddress3.Name = "txtHakenmotoAddress3"
        Me.txtHakenmotoAddress3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress3.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress3.TabIndex = 14
        Me.txtHakenmotoAddress3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoName3
        '
        Me.txtHakenmotoName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName3.HighlightText = True
        Me.txtHakenmotoName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoName3.IsScaleChanging = False
        Me.txtHakenmotoName3.Location = New System.Drawing.Point(7, 190)
        Me.txtHakenmotoName3.MaxLength = 16
        Me.txtHakenmotoName3.MaxRow = 2
        Me.txtHakenmotoName3.Name = "txtHakenmotoName3"
        Me.txtHakenmotoName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName3.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName3.TabIndex = 13
        Me.txtHakenmotoName3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoRodoNin3
        '
        Me.txtHakenmotoRodoNin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtHakenmotoRodoNin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoNin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin3.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin3.Location = New System.Drawing.Point(468, 189)
        Me.txtHakenmotoRodoNin3.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin3.Name = "txtHakenmotoRodoNin3"
        Me.txtHakenmotoRodoNin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoNin3.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoNin3.TabIndex = 16
        Me.txtHakenmotoRodoNin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin3.Value = Nothing
        '
        'txtHakenmotoBiko2_2
        '
        Me.txtHakenmotoBiko2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_2.HighlightText = True
        Me.txtHakenmotoBiko2_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoBiko2_2.IsScaleChanging = False
        Me.txtHakenmotoBiko2_2.Location = New System.Drawing.Point(619, 140)
        Me.txtHakenmotoBiko2_2.MaxLength = 14
        Me.txtHakenmotoBiko2_2.MaxRow = 2
        Me.txtHakenmotoBiko2_2.Name = "txtHakenmotoBiko2_2"
        Me.txtHakenmotoBiko2_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_2.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_2.TabIndex = 12
        Me.txtHakenmotoBiko2_2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(466, 161)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine12.TabIndex = 997
        Me.JalnorexLine12.TabStop = False
        '
        'txtHakenmotoRodoTime2
        '
        Me.txtHakenmotoRodoTime2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtHakenmotoRodoTime2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoTime2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime2.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime2.Location = New System.Drawing.Point(468, 163)
        Me.txtHakenmotoRodoTime2.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime2.Name = "txtHakenmotoRodoTime2"
        Me.txtHakenmotoRodoTime2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoTime2.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoTime2.TabIndex = 11
        Me.txtHakenmotoRodoTime2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime2.Value = Nothing
        '
        'txtHakenmotoShiharaiGaku2
        '
        Me.txtHakenmotoShiharaiGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtHakenmotoShiharaiGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoShiharaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku2.Location = New System.Drawing.Point(336, 163)
        Me.txtHakenmotoShiharaiGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, Integer.MinValue})
        Me.txtHakenmotoShiharaiGaku2.Name = "txtHakenmotoShiharaiGaku2"
        Me.txtHakenmotoShiharaiGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoShiharaiGaku2.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoShiharaiGaku2.TabIndex = 9
        Me.txtHakenmotoShiharaiGaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku2.Value = Nothing
        '
        'txtHakenmotoAddress2
        '
        Me.txtHakenmotoAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress2.HighlightText = True
        Me.txtHakenmotoAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoAddress2.IsScaleChanging = False
        Me.txtHakenmotoAddress2.Location = New System.Drawing.Point(146, 140)
        Me.txtHakenmotoAddress2.MaxLength = 20
        Me.txtHakenmotoAddress2.MaxRow = 2
        Me.txtHakenmotoAddress2.Name = "txtHakenmotoAddress2"
        Me.txtHakenmotoAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress2.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress2.TabIndex = 8
        Me.txtHakenmotoAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoName2
        '
        Me.txtHakenmotoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName2.HighlightText = True
        Me.txtHakenmotoName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoName2.IsScaleChanging = False
        Me.txtHakenmotoName2.Location = New System.Drawing.Point(7, 140)
        Me.txtHakenmotoName2.MaxLength = 16
        Me.txtHakenmotoName2.MaxRow = 2
        Me.txtHakenmotoName2.Name = "txtHakenmotoName2"
        Me.txtHakenmotoName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName2.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName2.TabIndex = 7
        Me.txtHakenmotoName2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoRodoNin2
        '
        Me.txtHakenmotoRodoNin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtHakenmotoRodoNin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoNin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin2.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin2.Location = New System.Drawing.Point(468, 139)
        Me.txtHakenmotoRodoNin2.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin2.Name = "txtHakenmotoRodoNin2"
        Me.txtHakenmotoRodoNin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoNin2.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoNin2.TabIndex = 10
        Me.txtHakenmotoRodoNin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin2.Value = Nothing
        '
        'txtHakenmotoBiko2_1
        '
        Me.txtHakenmotoBiko2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_1.HighlightText = True
        Me.txtHakenmotoBiko2_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtHakenmotoBiko2_1.IsScaleChanging = False
        Me.txtHakenmotoBiko2_1.Location = New System.Drawing.Point(619, 90)
        Me.txtHakenmotoBiko2_1.MaxLength = 14
        Me.txtHakenmotoBiko2_1.MaxRow = 2
        Me.txtHakenmotoBiko2_1.Name = "txtHakenmotoBiko2_1"
        Me.txtHakenmotoBiko2_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_1.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_1.TabIndex = 6
        Me.txtHakenmotoBiko2_1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'lblHakenmotoBiko
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHakenmotoBiko.Appearance = Appearance1
        Me.lblHakenmotoBiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoBiko.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoBiko.Location = New System.Drawing.Point(620, 37)
        Me.lblHakenmotoBiko.Name = "lblHakenmotoBiko"
        Me.lblHakenmotoBiko.Size = New System.Drawing.Size(190, 49)
        Me.lblHakenmotoBiko.TabIndex = 988
        Me.lblHakenmotoBiko.Text = "備　　考"
        '
        'lblHakenmotoJikan
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHakenmotoJikan.Appearance = Appearance2
        Me.lblHakenmotoJikan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoJikan.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoJikan.Location = New System.Drawing.Point(578, 112)
        Me.lblHakenmotoJikan.Name = "lblHakenmotoJikan"
        Me.lblHakenmotoJikan.Size = New System.Drawing.Size(39, 24)
        Me.lblHakenmotoJikan.TabIndex = 987
        Me.lblHakenmotoJikan.Text = "時間"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(466, 111)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine11.TabIndex = 985
        Me.JalnorexLine11.TabStop = False
        '
        'txtHakenmotoRodoTime1
        '
        Me.txtHakenmotoRodoTime1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtHakenmotoRodoTime1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoTime1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime1.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime1.Location = New System.Drawing.Point(468, 113)
        Me.txtHakenmotoRodoTime1.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime1.Name = "txtHakenmotoRodoTime1"
        Me.txtHakenmotoRodoTime1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoTime1.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtHakenmotoRodoTime1.TabIndex = 5
        Me.txtHakenmotoRodoTime1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime1.Value = Nothing
        '
        'lblHakenmotoNin
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHakenmotoNin.Appearance = Appearance3
        Me.lblHakenmotoNin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoNin.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoNin.Location = New System.Drawing.Point(577, 87)
        Me.lblHakenmotoNin.Name = "lblHakenmotoNin"
        Me.lblHakenmotoNin.Size = New System.Drawing.Size(40, 24)
        Me.lblHakenmotoNin.TabIndex = 983
        Me.lblHakenmotoNin.Text = "人"
        '
        'lblHakenmotoShiharauEn
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHakenmotoShiharauEn.Appearance = Appearance4
        Me.lblHakenmotoShiharauEn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoShiharauEn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoShiharauEn.Location = New System.Drawing.Point(313, 87)
        Me.lblHakenmotoShiharauEn.Name = "lblHakenmotoShiharauEn"
        Me.lblHakenmotoShiharauEn.Size = New System.Drawing.Size(152, 26)
        Me.lblHakenmotoShiharauEn.TabIndex = 981
        Me.lblHakenmotoShiharauEn.Text = "円"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    End Sub
End Class
