Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    ''注意:  以下為 Windows Form 設計工具 所需的程序
    '可以使用 Windows Form  設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKyuyoUpKojoChokaKoseigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.txtKyuyoUpKojoChokaKoseigaku3.Location = New System.Drawing.Point(691, 67)
        Me.txtKyuyoUpKojoChokaKoseigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku3.Name = "txtKyuyoUpKojoChokaKoseigaku3"
        Me.txtKyuyoUpKojoChokaKoseigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoChokaKoseigaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku3.TabIndex = 10
        Me.txtKyuyoUpKojoChokaKoseigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoChokaKoseigaku3.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku3
        '
        Me.txtKyuyoUpKojoKanogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKyuyoUpKojoKanogaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.txtKyuyoUpKojoKanogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.txtKyuyoUpKojoKanogaku3.Location = New System.Drawing.Point(551, 67)
        Me.txtKyuyoUpKojoKanogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku3.Name = "txtKyuyoUpKojoKanogaku3"
        Me.txtKyuyoUpKojoKanogaku3.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoKanogaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku3.TabIndex = 9
        Me.txtKyuyoUpKojoKanogaku3.TabStop = False
        Me.txtKyuyoUpKojoKanogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoKanogaku3.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo3
        '
        Me.txtKyuyoUpKojoJigyonendoTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo3.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoTo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo3.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo3.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo3.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo3.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoTo3.Location = New System.Drawing.Point(404, 67)
        Me.txtKyuyoUpKojoJigyonendoTo3.Name = "txtKyuyoUpKojoJigyonendoTo3"
        Me.txtKyuyoUpKojoJigyonendoTo3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo3.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoJigyonendoTo3.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo3.TabIndex = 8
        Me.txtKyuyoUpKojoJigyonendoTo3.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuyoUpKojoJigyonendoTo3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoTo3.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom3
        '
        Me.txtKyuyoUpKojoJigyonendoFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom3.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoFrom3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom3.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom3.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom3.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom3.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoFrom3.Location = New System.Drawing.Point(264, 67)
        Me.txtKyuyoUpKojoJigyonendoFrom3.Name = "txtKyuyoUpKojoJigyonendoFrom3"
        Me.txtKyuyoUpKojoJigyonendoFrom3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom3.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoJigyonendoFrom3.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom3.TabIndex = 7
        Me.txtKyuyoUpKojoJigyonendoFrom3.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuyoUpKojoJigyonendoFrom3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoFrom3.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku2
        '
        Me.txtKyuyoUpKojoChokaKoseigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKyuyoUpKojoChokaKoseigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.txtKyuyoUpKojoChokaKoseigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.txtKyuyoUpKojoChokaKoseigaku2.Location = New System.Drawing.Point(691, 36)
        Me.txtKyuyoUpKojoChokaKoseigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku2.Name = "txtKyuyoUpKojoChokaKoseigaku2"
        Me.txtKyuyoUpKojoChokaKoseigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoChokaKoseigaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku2.TabIndex = 6
        Me.txtKyuyoUpKojoChokaKoseigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoChokaKoseigaku2.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku2
        '
        Me.txtKyuyoUpKojoKanogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKyuyoUpKojoKanogaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.txtKyuyoUpKojoKanogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.txtKyuyoUpKojoKanogaku2.Location = New System.Drawing.Point(551, 36)
        Me.txtKyuyoUpKojoKanogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku2.Name = "txtKyuyoUpKojoKanogaku2"
        Me.txtKyuyoUpKojoKanogaku2.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoKanogaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku2.TabIndex = 5
        Me.txtKyuyoUpKojoKanogaku2.TabStop = False
        Me.txtKyuyoUpKojoKanogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoKanogaku2.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo2
        '
        Me.txtKyuyoUpKojoJigyonendoTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo2.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoTo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo2.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo2.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo2.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo2.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoTo2.Location = New System.Drawing.Point(404, 36)
        Me.txtKyuyoUpKojoJigyonendoTo2.Name = "txtKyuyoUpKojoJigyonendoTo2"
        Me.txtKyuyoUpKojoJigyonendoTo2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo2.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoJigyonendoTo2.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo2.TabIndex = 4
        Me.txtKyuyoUpKojoJigyonendoTo2.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuyoUpKojoJigyonendoTo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoTo2.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom2
        '
        Me.txtKyuyoUpKojoJigyonendoFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom2.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoFrom2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom2.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom2.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom2.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom2.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoFrom2.Location = New System.Drawing.Point(264, 36)
        Me.txtKyuyoUpKojoJigyonendoFrom2.Name = "txtKyuyoUpKojoJigyonendoFrom2"
        Me.txtKyuyoUpKojoJigyonendoFrom2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom2.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoJigyonendoFrom2.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom2.TabIndex = 3
        Me.txtKyuyoUpKojoJigyonendoFrom2.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuyoUpKojoJigyonendoFrom2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoFrom2.Value = Nothing
        '
        'SalaryIncreaseDeductibleAmount1
        '
        Me.SalaryIncreaseDeductibleAmount1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SalaryIncreaseDeductibleAmount1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SalaryIncreaseDeductibleAmount1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.SalaryIncreaseDeductibleAmount1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SalaryIncreaseDeductibleAmount1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SalaryIncreaseDeductibleAmount1.DisabledForeColor = System.Drawing.Color.Black
        Me.SalaryIncreaseDeductibleAmount1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.SalaryIncreaseDeductibleAmount1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.SalaryIncreaseDeductibleAmount1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SalaryIncreaseDeductibleAmount1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", String.Empty, String.Empty, "-", String.Empty, String.Empty, String.Empty)
        Me.SalaryIncreaseDeductibleAmount1.Location = New System.Drawing.Point(551, 5)
        Me.SalaryIncreaseDeductibleAmount1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.SalaryIncreaseDeductibleAmount1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.SalaryIncreaseDeductibleAmount1.Name = "txtKyuyoUpKojoKanogaku1"
        Me.SalaryIncreaseDeductibleAmount1.ReadOnly = True
        Me.SalaryIncreaseDeductibleAmount1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.SalaryIncreaseDeductibleAmount1.Size = New System.Drawing.Size(126, 22)
        Me.SalaryIncreaseDeductibleAmount1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.SalaryIncreaseDeductibleAmount1.TabIndex = 2
        Me.SalaryIncreaseDeductibleAmount1.TabStop = False
        Me.SalaryIncreaseDeductibleAmount1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.SalaryIncreaseDeductibleAmount1.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo1
        '
        Me.txtKyuyoUpKojoJigyonendoTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo1.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoTo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo1.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo1.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo1.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo1.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoTo1.Location = New System.Drawing.Point(404, 5)
        Me.txtKyuyoUpKojoJigyonendoTo1.Name = "txtKyuyoUpKojoJigyonendoTo1"
        Me.txtKyuyoUpKojoJigyonendoTo1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo1.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoJigyonendoTo1.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo1.TabIndex = 1
        Me.txtKyuyoUpKojoJigyonendoTo1.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuyoUpKojoJigyonendoTo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoTo1.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom1
        '
        Me.txtKyuyoUpKojoJigyonendoFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom1.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoFrom1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom1.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom1.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom1.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom1.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", String.Empty, String.Empty)
        Me.txtKyuyoUpKojoJigyonendoFrom1.Location = New System.Drawing.Point(264, 5)
        Me.txtKyuyoUpKojoJigyonendoFrom1.Name = "txtKyuyoUpKojoJigyonendoFrom1"
        Me.txtKyuyoUpKojoJigyonendoFrom1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom1.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoJigyonendoFrom1.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom1.TabIndex = 0
        Me.txtKyuyoUpKojoJigyonendoFrom1.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuyoUpKojoJigyonendoFrom1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoFrom1.Value = Nothing
        '
        'SalaryIncreaseDeductionLabel10
        '
        appearance186.TextHAlignAsString = "Center"
        appearance186.TextVAlignAsString = "Middle"
        Me.SalaryIncreaseDeductionLabel10.Appearance = appearance186
        Me.SalaryIncreaseDeductionLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SalaryIncreaseDeductionLabel10.Location = New System.Drawing.Point(384, 290)
        Me.SalaryIncreaseDeductionLabel10.Name = "lblKyuyoUpKojoHakei10"
        Me.SalaryIncreaseDeductionLabel10.Size = New System.Drawing.Size(12, 12)
        Me.SalaryIncreaseDeductionLabel10.TabIndex = 2113
        Me.SalaryIncreaseDeductionLabel10.Text = "～"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(255, 279)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine53.TabIndex = 2112
        Me.JalnorexLine53.TabStop = False
        '
        'SalaryIncreaseDeductionLabel9
        '
        appearance187.TextHAlignAsString = "Center"
        appearance187.TextVAlignAsString = "Middle"
        Me.SalaryIncreaseDeductionLabel9.Appearance = appearance187
        Me.SalaryIncreaseDeductionLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SalaryIncreaseDeductionLabel9.Location = New System.Drawing.Point(384, 259)
        Me.SalaryIncreaseDeductionLabel9.Name = "lblKyuyoUpKojoHakei9"
        Me.SalaryIncreaseDeductionLabel9.Size = New System.Drawing.Size(12, 12)
        Me.SalaryIncreaseDeductionLabel9.TabIndex = 2111
        Me.SalaryIncreaseDeductionLabel9.Text = "～"
        '
        'SalaryIncreaseDeductionLabel8
        '
        appearance188.TextHAlignAsString = "Center"
        appearance188.TextVAlignAsString = "Middle"
        Me.SalaryIncreaseDeductionLabel8.Appearance = appearance188
        Me.SalaryIncreaseDeductionLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SalaryIncreaseDeductionLabel8.Location = New System.Drawing.Point(384, 228)
        Me.SalaryIncreaseDeductionLabel8.Name = "lblKyuyoUpKojoHakei8"
        Me.SalaryIncreaseDeductionLabel8.Size = New System.Drawing.Size(12, 12)
        Me.SalaryIncreaseDeductionLabel8.TabIndex = 2104
        Me.SalaryIncreaseDeductionLabel8.Text = "～"
        '
        'SalaryIncreaseDeductionLabel7
        '
        appearance189.TextHAlignAsString = "Center"
        appearance189.TextVAlignAsString = "Middle"
        Me.SalaryIncreaseDeductionLabel7.Appearance = appearance189
        Me.SalaryIncreaseDeductionLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SalaryIncreaseDeductionLabel7.Location = New System.Drawing.Point(384, 197)
        Me.SalaryIncreaseDeductionLabel7.Name = "lblKyuyoUpKojoHakei7"
        Me.SalaryIncreaseDeductionLabel7.Size = New System.Drawing.Size(12, 12)
        Me.SalaryIncreaseDeductionLabel7.TabIndex = 2105
        Me.SalaryIncreaseDeductionLabel7.Text = "～"
        '
        'SalaryIncreaseDeductionLabel6
        '
        appearance190.TextHAlignAsString = "Center"
        appearance190.TextVAlignAsString = "Middle"
        Me.SalaryIncreaseDeductionLabel6.Appearance = appearance190
        Me.SalaryIncreaseDeductionLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SalaryIncreaseDeductionLabel6.Location = New System.Drawing.Point(384, 166)
        Me.SalaryIncreaseDeductionLabel6.Name = "lblKyuyoUpKojoHakei6"
        Me.SalaryIncreaseDeductionLabel6.Size = New System.Drawing.Size(12, 12)
        Me.SalaryIncreaseDeductionLabel6.TabIndex = 2106
        Me.SalaryIncreaseDeductionLabel6.Text = "～"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(255, 248)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine49.TabIndex = 2107
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(255, 217)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine50.TabIndex = 2108
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(255, 186)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine51.TabIndex = 2109
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(255, 155)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine52.TabIndex = 2110
        Me.JalnorexLine52.TabStop = False
        '
        'lblKyuyoUpKojoHakei5
        '
        appearance191.TextHAlignAsString = "Center"
        appearance191.TextVAlignAsString = "Middle"
        Me.lblKyuyoUpKojoHakei5.Appearance = appearance191
        Me.lblKyuyoUpKojoHakei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoUpKojoHakei5.Location = New System.Drawing.Point(384, 135)
        Me.lblKyuyoUpKojoHakei5.Name = "lblKyuyoUpKojoHakei5"
        Me.lblKyuyoUpKojoHakei5.Size = New System.Drawing.Size(12, 12)
        Me.lblKyuyoUpKojoHakei5.TabIndex = 2102
        Me.lblKyuyoUpKojoHakei5.Text = "～"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(255, 310)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine22.TabIndex = 2103
        Me.JalnorexLine22.TabStop = False
        '
        'lblKyuyoKanogakuZenkiKeiNo
        '
        appearance192.TextHAlignAsString = "Center"
        appearance192.TextVAlignAsString = "Middle"
        Me.lblKyuyoKanogakuZenkiKeiNo.Appearance = appearance192
        Me.lblKyuyoKanogakuZenkiKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoKanogakuZenkiKeiNo.Location = New System.Drawing.Point(525, 312)
        Me.lblKyuyoKanogakuZenkiKeiNo.Name = "lblKyuyoKanogakuZenkiKeiNo"
        Me.lblKyuyoKanogakuZenkiKeiNo.Size = New System.Drawing.Size(20, 41)
        Me.lblKyuyoKanogakuZenkiKeiNo.TabIndex = 2101
        Me.lblKyuyoKanogakuZenkiKeiNo.Text = "⑰"
        '
        'pnlKyuyoUpSpecialKojogakuTitle2
        '
        appearance193.TextVAlignAsString = "Middle"
        Me.pnlKyuyoUpSpecialKojogakuTitle2.Appearance = appearance193
        Me.pnlKyuyoUpSpecialKojogakuTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKyuyoUpSpecialKojogakuTitle2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKyuyoUpSpecialKojogakuTitle2.JustifyFull = True
        Me.pnlKyuyoUpSpecialKojogakuTitle2.JustifyPaddingLeft = 5
        Me.pnlKyuyoUpSpecialKojogakuTitle2.JustifyPaddingRight = 5
        Me.pnlKyuyoUpSpecialKojogakuTitle2.Location = New System.Drawing.Point(6, 171)
        Me.pnlKyuyoUpSpecialKojogakuTitle2.Name = "pnlKyuyoUpSpecialKojogakuTitle2"
        Me.pnlKyuyoUpSpecialKojogakuTitle2.Size = New System.Drawing.Size(244, 22)
        Me.pnlKyuyoUpSpecialKojogakuTitle2.TabIndex = 2099
        Me.pnlKyuyoUpSpecialKojogakuTitle2.Text = "場合の法人税額の特別控除"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(684, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine3.TabIndex = 2098
        Me.JalnorexLine3.TabStop = False
        '
        'pnlKyuyoUpSpecialKojogakuTitle1
        '
        appearance194.TextVAlignAsString = "Middle"
        Me.pnlKyuyoUpSpecialKojogakuTitle1.Appearance = appearance194
        Me.pnlKyuyoUpSpecialKojogakuTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
