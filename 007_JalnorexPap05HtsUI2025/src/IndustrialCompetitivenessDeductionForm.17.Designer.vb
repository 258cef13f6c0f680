Partial Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblYen1
        '
        appearance.TextHAlignAsString = "Center"
        appearance.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = appearance
        Me.lblYen1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(663, -1)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(18, 18)
        Me.lblYen1.TabIndex = 0
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(546, -6)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 531)
        Me.JalnorexLine19.TabIndex = 0
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(684, -6)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 531)
        Me.JalnorexLine18.TabIndex = 0
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(255, -6)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 531)
        Me.JalnorexLine14.TabIndex = 0
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.LineWidth = 2
        Me.JalnorexLine28.Location = New System.Drawing.Point(822, -6)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(2, 531)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, -6)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 531)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        '
        'txtChushoKikaiShutokuChokaKoseigakuZenkiKei
        '
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(691, 90)
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Name = "txtChushoKikaiShutokuChokaKoseigakuZenkiKei"
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectedNextControl, GrapeCity.Win.Input.KeyActions.SelectedPreviousControl})
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.TabIndex = 0
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.TabStop = False
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtChushoKikaiShutokuJigyonendoTo2
        '
        Me.txtChushoKikaiShutokuJigyonendoTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuJigyonendoTo2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuJigyonendoTo2.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtChushoKikaiShutokuJigyonendoTo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, True, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuJigyonendoTo2.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtChushoKikaiShutokuJigyonendoTo2.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtChushoKikaiShutokuJigyonendoTo2.DropDownCalendar.UseHeaderFormat = True
        Me.txtChushoKikaiShutokuJigyonendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuJigyonendoTo2.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtChushoKikaiShutokuJigyonendoTo2.Location = New System.Drawing.Point(404, 46)
        Me.txtChushoKikaiShutokuJigyonendoTo2.Name = "txtChushoKikaiShutokuJigyonendoTo2"
        Me.txtChushoKikaiShutokuJigyonendoTo2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtChushoKikaiShutokuJigyonendoTo2.ReadOnly = True
        Me.txtChushoKikaiShutokuJigyonendoTo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectedNextControl, GrapeCity.Win.Input.KeyActions.SelectedPreviousControl})
        Me.txtChushoKikaiShutokuJigyonendoTo2.Size = New System.Drawing.Size(112, 21)
        Me.txtChushoKikaiShutokuJigyonendoTo2.TabIndex = 0
        Me.txtChushoKikaiShutokuJigyonendoTo2.TabStop = False
        Me.txtChushoKikaiShutokuJigyonendoTo2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChushoKikaiShutokuJigyonendoTo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaiShutokuJigyonendoTo2.Value = Nothing
        '
        'txtChushoKikaiShutokuJigyonendoFrom2
        '
        Me.txtChushoKikaiShutokuJigyonendoFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuJigyonendoFrom2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuJigyonendoFrom2.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtChushoKikaiShutokuJigyonendoFrom2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, True, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuJigyonendoFrom2.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtChushoKikaiShutokuJigyonendoFrom2.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtChushoKikaiShutokuJigyonendoFrom2.DropDownCalendar.UseHeaderFormat = True
        Me.txtChushoKikaiShutokuJigyonendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuJigyonendoFrom2.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtChushoKikaiShutokuJigyonendoFrom2.Location = New System.Drawing.Point(264, 46)
        Me.txtChushoKikaiShutokuJigyonendoFrom2.Name = "txtChushoKikaiShutokuJigyonendoFrom2"
        Me.txtChushoKikaiShutokuJigyonendoFrom2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtChushoKikaiShutokuJigyonendoFrom2.ReadOnly = True
        Me.txtChushoKikaiShutokuJigyonendoFrom2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectedNextControl, GrapeCity.Win.Input.KeyActions.SelectedPreviousControl})
        Me.txtChushoKikaiShutokuJigyonendoFrom2.Size = New System.Drawing.Size(112, 21)
        Me.txtChushoKikaiShutokuJigyonendoFrom2.TabIndex = 0
        Me.txtChushoKikaiShutokuJigyonendoFrom2.TabStop = False
        Me.txtChushoKikaiShutokuJigyonendoFrom2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChushoKikaiShutokuJigyonendoFrom2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaiShutokuJigyonendoFrom2.Value = Nothing
        '
        'txtChushoKikaiShutokuJigyonendoTo1
        '
        Me.txtChushoKikaiShutokuJigyonendoTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuJigyonendoTo1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuJigyonendoTo1.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtChushoKikaiShutokuJigyonendoTo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, True, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuJigyonendoTo1.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtChushoKikaiShutokuJigyonendoTo1.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtChushoKikaiShutokuJigyonendoTo1.DropDownCalendar.UseHeaderFormat = True
        Me.txtChushoKikaiShutokuJigyonendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuJigyonendoTo1.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtChushoKikaiShutokuJigyonendoTo1.Location = New System.Drawing.Point(404, 14)
        Me.txtChushoKikaiShutokuJigyonendoTo1.Name = "txtChushoKikaiShutokuJigyonendoTo1"
        Me.txtChushoKikaiShutokuJigyonendoTo1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtChushoKikaiShutokuJigyonendoTo1.ReadOnly = True
        Me.txtChushoKikaiShutokuJigyonendoTo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectedNextControl, GrapeCity.Win.Input.KeyActions.SelectedPreviousControl})
        Me.txtChushoKikaiShutokuJigyonendoTo1.Size = New System.Drawing.Size(112, 21)
        Me.txtChushoKikaiShutokuJigyonendoTo1.TabIndex = 0
        Me.txtChushoKikaiShutokuJigyonendoTo1.TabStop = False
        Me.txtChushoKikaiShutokuJigyonendoTo1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChushoKikaiShutokuJigyonendoTo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaiShutokuJigyonendoTo1.Value = Nothing
        '
        'txtChushoKikaiShutokuJigyonendoFrom1
        '
        Me.txtChushoKikaiShutokuJigyonendoFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuJigyonendoFrom1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuJigyonendoFrom1.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtChushoKikaiShutokuJigyonendoFrom1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, True, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuJigyonendoFrom1.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtChushoKikaiShutokuJigyonendoFrom1.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtChushoKikaiShutokuJigyonendoFrom1.DropDownCalendar.UseHeaderFormat = True
        Me.txtChushoKikaiShutokuJigyonendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuJigyonendoFrom1.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtChushoKikaiShutokuJigyonendoFrom1.Location = New System.Drawing.Point(264, 14)
        Me.txtChushoKikaiShutokuJigyonendoFrom1.Name = "txtChushoKikaiShutokuJigyonendoFrom1"
        Me.txtChushoKikaiShutokuJigyonendoFrom1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtChushoKikaiShutokuJigyonendoFrom1.ReadOnly = True
        Me.txtChushoKikaiShutokuJigyonendoFrom1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectedNextControl, GrapeCity.Win.Input.KeyActions.SelectedPreviousControl})
        Me.txtChushoKikaiShutokuJigyonendoFrom1.Size = New System.Drawing.Size(112, 21)
        Me.txtChushoKikaiShutokuJigyonendoFrom1.TabIndex = 0
        Me.txtChushoKikaiShutokuJigyonendoFrom1.TabStop = False
        Me.txtChushoKikaiShutokuJigyonendoFrom1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChushoKikaiShutokuJigyonendoFrom1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaiShutokuJigyonendoFrom1.Value = Nothing
        '
        'txtChushoKikaiShutokuTokiKojoKanogaku2
        '
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Location = New System.Drawing.Point(551, 46)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Name = "txtChushoKikaiShutokuTokiKojoKanogaku2"
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.ReadOnly = True
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectedNextControl, GrapeCity.Win.Input.KeyActions.SelectedPreviousControl})
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.TabIndex = 0
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.TabStop = False
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2.Value = Nothing
        '
        'lblChushoKikaiShutokuHakei2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutokuHakei2.Appearance = appearance2
        Me.lblChushoKikaiShutokuHakei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutokuHakei2.Location = New System.Drawing.Point(384, 52)
        Me.lblChushoKikaiShutokuHakei2.Name = "lblChushoKikaiShutokuHakei2"
        Me.lblChushoKikaiShutokuHakei2.Size = New System.Drawing.Size(12, 12)
        Me.lblChushoKikaiShutokuHakei2.TabIndex = 0
        Me.lblChushoKikaiShutokuHakei2.Text = "～"
        '
        'lblChushoKikaiShutokuHakei1
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutokuHakei1.Appearance = appearance3
        Me.lblChushoKikaiShutokuHakei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutokuHakei1.Location = New System.Drawing.Point(384, 20)
        Me.lblChushoKikaiShutokuHakei1.Name = "lblChushoKikaiShutokuHakei1"
        Me.lblChushoKikaiShutokuHakei1.Size = New System.Drawing.Size(12, 12)
        Me.lblChushoKikaiShutokuHakei1.TabIndex = 0
        Me.lblChushoKikaiShutokuHakei1.Text = "～"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(255, 42)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine56.TabIndex = 0
        Me.JalnorexLine56.TabStop = False
        '
        'txtChushoKikaiShutokuKojoKanogakuZenkiKei
        '
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Location = New System.Drawing.Point(551, 90)
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Name = "txtChushoKikaiShutokuKojoKanogakuZenkiKei"
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectedNextControl, GrapeCity.Win.Input.KeyActions.SelectedPreviousControl})
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.TabIndex = 0
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.TabStop = False
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblChushoKikaiShutokuGokei2
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutokuGokei2.Appearance = appearance4
        Me.lblChushoKikaiShutokuGokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoKikaiShutokuGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutokuGokei2.Location = New System.Drawing.Point(550, 76)
        Me.lblChushoKikaiShutokuGokei2.Name = "lblChushoKikaiShutokuGokei2"
        Me.lblChushoKikaiShutokuGokei2.Size = New System.Drawing.Size(110, 12)
        Me.lblChushoKikaiShutokuGokei2.TabIndex = 0
        Me.lblChushoKikaiShutokuGokei2.Text = "別表六(十五)｢19」"
        '
        'lblChushoKikaiShutokuGokei1
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutokuGokei1.Appearance = appearance5
        Me.lblChushoKikaiShutokuGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutokuGokei1.Location = New System.Drawing.Point(257, 79)
        Me.lblChushoKikaiShutokuGokei1.Name = "lblChushoKikaiShutokuGokei1"
        Me.lblChushoKikaiShutokuGokei1.Size = New System.Drawing.Size(262, 38)
        Me.lblChushoKikaiShutokuGokei1.TabIndex = 0
        Me.lblChushoKikaiShutokuGokei1.Text = "計"
        '
        'txtChushoKikaiShutokuChokaKoseigaku2
        '
        Me.txtChushoKikaiShutokuChokaKoseigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaiShutokuChokaKoseigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtChushoKikaiShutokuChokaKoseigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuChokaKoseigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaiShutokuChokaKoseigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoKikaiShutokuChokaKoseigaku2.Location = New System.Drawing.Point(691, 46)
        Me.txtChushoKikaiShutokuChokaKoseigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaiShutokuChokaKoseigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaiShutokuChokaKoseigaku2.Name = "txtChushoKikaiShutokuChokaKoseigaku2"
        Me.txtChushoKikaiShutokuChokaKoseigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectedNextControl, GrapeCity.Win.Input.KeyActions.SelectedPreviousControl})
        Me.txtChushoKikaiShutokuChokaKoseigaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaiShutokuChokaKoseigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaiShutokuChokaKoseigaku2.TabIndex = 10
        Me.txtChushoKikaiShutokuChokaKoseigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaiShutokuChokaKoseigaku2.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 57)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine15.TabIndex = 0
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine90.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine90.Location = New System.Drawing.Point(684, 0)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1, 59)
        Me.JalnorexLine90.TabIndex = 0
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine89.Location = New System.Drawing.Point(546, 0)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(1, 59)
        Me.JalnorexLine89.TabIndex = 0
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(822, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 59)
        Me.JalnorexLine4.TabIndex = 0
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine87.LineWidth = 2
        Me.JalnorexLine87.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(2, 59)
        Me.JalnorexLine87.TabIndex = 0
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblZenkiKurikoshiJigyonendo
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiJigyonendo.Appearance = appearance6
        Me.lblZenkiKurikoshiJigyonendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiJigyonendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiJigyonendo.JustifyFull = True
        Me.lblZenkiKurikoshiJigyonendo.JustifyPaddingLeft = 10
        Me.lblZenkiKurikoshiJigyonendo.JustifyPaddingRight = 10
        Me.lblZenkiKurikoshiJigyonendo.Location = New System.Drawing.Point(329, 4)
        Me.lblZenkiKurikoshiJigyonendo.Name = "lblZenkiKurikoshiJigyonendo"
        Me.lblZenkiKurikoshiJigyonendo.Size = New System.Drawing.Size(143, 53)
        Me.lblZenkiKurikoshiJigyonendo.TabIndex = 0
        Me.lblZenkiKurikoshiJigyonendo.Text = "事業年度"
        '
        'lblZenkiKurikoshiTokiKojoKanogaku1
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.Appearance = appearance7
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.JustifyFull = True
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.Location = New System.Drawing.Point(548, 12)
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.Name = "lblZenkiKurikoshiTokiKojoKanogaku1"
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.Size = New System.Drawing.Size(135, 18)
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.TabIndex = 0
        Me.lblZenkiKurikoshiTokiKojoKanogaku1.Text = "当期税額控除可能額"
        '
        'lblZenkiKurikoshiTokiKojoKanogaku2
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiTokiKojoKanogaku2.Appearance = appearance8
        Me.lblZenkiKurikoshiTokiKojoKanogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiTokiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiTokiKojoKanogaku2.Location = New System.Drawing.Point(541, 41)
        Me.lblZenkiKurikoshiTokiKojoKanogaku2.Name = "lblZenkiKurikoshiTokiKojoKanogaku2"
        Me.lblZenkiKurikoshiTokiKojoKanogaku2.Size = New System.Drawing.Size(150, 16)
        Me.lblZenkiKurikoshiTokiKojoKanogaku2.TabIndex = 0
        Me.lblZenkiKurikoshiTokiKojoKanogaku2.Text = "1"
        '
        'lblZenkiKurikoshiChokaKoseigaku1
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiChokaKoseigaku1.Appearance = appearance9
        Me.lblZenkiKurikoshiChokaKoseigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiChokaKoseigaku1.JustifyFull = True
        Me.lblZenkiKurikoshiChokaKoseigaku1.JustifyPaddingLeft = 10
        Me.lblZenkiKurikoshiChokaKoseigaku1.JustifyPaddingRight = 10
        Me.lblZenkiKurikoshiChokaKoseigaku1.Location = New System.Drawing.Point(689, 4)
        Me.lblZenkiKurikoshiChokaKoseigaku1.Name = "lblZenkiKurikoshiChokaKoseigaku1"
        Me.lblZenkiKurikoshiChokaKoseigaku1.Size = New System.Drawing.Size(132, 18)
        Me.lblZenkiKurikoshiChokaKoseigaku1.TabIndex = 0
        Me.lblZenkiKurikoshiChokaKoseigaku1.Text = "調整前法人税額"
        '
        'lblZenkiKurikoshiChokaKoseigaku3
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiChokaKoseigaku3.Appearance = appearance10
        Me.lblZenkiKurikoshiChokaKoseigaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiChokaKoseigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiChokaKoseigaku3.Location = New System.Drawing.Point(697, 41)
        Me.lblZenkiKurikoshiChokaKoseigaku3.Name = "lblZenkiKurikoshiChokaKoseigaku3"
        Me.lblZenkiKurikoshiChokaKoseigaku3.Size = New System.Drawing.Size(111, 16)
        Me.lblZenkiKurikoshiChokaKoseigaku3.TabIndex = 0
        Me.lblZenkiKurikoshiChokaKoseigaku3.Text = "2"
    End Sub

End Class
