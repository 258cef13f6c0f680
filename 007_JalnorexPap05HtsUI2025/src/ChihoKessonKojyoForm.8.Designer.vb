Partial Public Class frmHtsC06x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。 
    'コード エディターを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        'chkKessonKingaku09
        '
        Me.chkKessonKingaku09.Text = "欠損金額等"
        '
        'txtKuriKingaku08
        '
        Me.txtKuriKingaku08.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku08.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku08.Location = New System.Drawing.Point(669, 460)
        Me.txtKuriKingaku08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku08.Name = "txtKuriKingaku08"
        Me.txtKuriKingaku08.ReadOnly = True
        Me.txtKuriKingaku08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriKingaku08.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku08.TabIndex = 57
        Me.txtKuriKingaku08.Value = Nothing
        '
        'chkSaigaiKingaku08
        '
        Me.chkSaigaiKingaku08.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku08.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku08.Location = New System.Drawing.Point(152, 472)
        Me.chkSaigaiKingaku08.Name = "chkSaigaiKingaku08"
        Me.chkSaigaiKingaku08.Size = New System.Drawing.Size(145, 16)
        Me.chkSaigaiKingaku08.TabIndex = 54
        Me.chkSaigaiKingaku08.Text = "災害損失欠損金額"
        '
        'chkKessonKingaku08
        '
        Me.chkKessonKingaku08.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku08.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku08.Location = New System.Drawing.Point(152, 454)
        Me.chkKessonKingaku08.Name = "chkKessonKingaku08"
        Me.chkKessonKingaku08.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku08.TabIndex = 53
        Me.chkKessonKingaku08.Text = "欠損金額等"
        '
        'txtKuriKingaku07
        '
        Me.txtKuriKingaku07.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku07.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku07.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku07.Location = New System.Drawing.Point(669, 412)
        Me.txtKuriKingaku07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku07.Name = "txtKuriKingaku07"
        Me.txtKuriKingaku07.ReadOnly = True
        Me.txtKuriKingaku07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriKingaku07.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku07.TabIndex = 50
        Me.txtKuriKingaku07.Value = Nothing
        '
        'chkSaigaiKingaku07
        '
        Me.chkSaigaiKingaku07.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku07.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku07.Location = New System.Drawing.Point(152, 424)
        Me.chkSaigaiKingaku07.Name = "chkSaigaiKingaku07"
        Me.chkSaigaiKingaku07.Size = New System.Drawing.Size(145, 16)
        Me.chkSaigaiKingaku07.TabIndex = 47
        Me.chkSaigaiKingaku07.Text = "災害損失欠損金額"
        '
        'chkKessonKingaku07
        '
        Me.chkKessonKingaku07.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku07.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku07.Location = New System.Drawing.Point(152, 406)
        Me.chkKessonKingaku07.Name = "chkKessonKingaku07"
        Me.chkKessonKingaku07.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku07.TabIndex = 46
        Me.chkKessonKingaku07.Text = "欠損金額等"
        '
        'txtKuriKingaku06
        '
        Me.txtKuriKingaku06.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku06.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku06.Location = New System.Drawing.Point(669, 364)
        Me.txtKuriKingaku06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku06.Name = "txtKuriKingaku06"
        Me.txtKuriKingaku06.ReadOnly = True
        Me.txtKuriKingaku06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriKingaku06.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku06.TabIndex = 43
        Me.txtKuriKingaku06.Value = Nothing
        '
        'chkSaigaiKingaku06
        '
        Me.chkSaigaiKingaku06.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku06.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku06.Location = New System.Drawing.Point(152, 376)
        Me.chkSaigaiKingaku06.Name = "chkSaigaiKingaku06"
        Me.chkSaigaiKingaku06.Size = New System.Drawing.Size(145, 16)
        Me.chkSaigaiKingaku06.TabIndex = 40
        Me.chkSaigaiKingaku06.Text = "災害損失欠損金額"
        '
        'chkKessonKingaku06
        '
        Me.chkKessonKingaku06.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku06.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku06.Location = New System.Drawing.Point(152, 358)
        Me.chkKessonKingaku06.Name = "chkKessonKingaku06"
        Me.chkKessonKingaku06.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku06.TabIndex = 39
        Me.chkKessonKingaku06.Text = "欠損金額等"
        '
        'txtKuriKingaku05
        '
        Me.txtKuriKingaku05.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku05.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku05.Location = New System.Drawing.Point(669, 316)
        Me.txtKuriKingaku05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku05.Name = "txtKuriKingaku05"
        Me.txtKuriKingaku05.ReadOnly = True
        Me.txtKuriKingaku05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriKingaku05.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku05.TabIndex = 36
        Me.txtKuriKingaku05.Value = Nothing
        '
        'chkKessonKingaku05
        '
        Me.chkKessonKingaku05.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku05.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku05.Location = New System.Drawing.Point(152, 310)
        Me.chkKessonKingaku05.Name = "chkKessonKingaku05"
        Me.chkKessonKingaku05.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku05.TabIndex = 32
        Me.chkKessonKingaku05.Text = "欠損金額等"
        '
        'txtKuriKingaku04
        '
        Me.txtKuriKingaku04.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku04.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku04.Location = New System.Drawing.Point(669, 267)
        Me.txtKuriKingaku04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku04.Name = "txtKuriKingaku04"
        Me.txtKuriKingaku04.ReadOnly = True
        Me.txtKuriKingaku04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriKingaku04.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku04.TabIndex = 29
        Me.txtKuriKingaku04.Value = Nothing
        '
        'chkKessonKingaku04
        '
        Me.chkKessonKingaku04.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku04.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku04.Location = New System.Drawing.Point(152, 262)
        Me.chkKessonKingaku04.Name = "chkKessonKingaku04"
        Me.chkKessonKingaku04.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku04.TabIndex = 25
        Me.chkKessonKingaku04.Text = "欠損金額等"
        '
        'txtKuriKingaku03
        '
        Me.txtKuriKingaku03.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku03.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku03.Location = New System.Drawing.Point(669, 220)
        Me.txtKuriKingaku03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku03.Name = "txtKuriKingaku03"
        Me.txtKuriKingaku03.ReadOnly = True
        Me.txtKuriKingaku03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriKingaku03.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku03.TabIndex = 22
        Me.txtKuriKingaku03.Value = Nothing
        '
        'chkSaigaiKingaku03
        '
        Me.chkSaigaiKingaku03.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku03.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku03.Location = New System.Drawing.Point(152, 232)
        Me.chkSaigaiKingaku03.Name = "chkSaigaiKingaku03"
        Me.chkSaigaiKingaku03.Size = New System.Drawing.Size(145, 16)
        Me.chkSaigaiKingaku03.TabIndex = 19
        Me.chkSaigaiKingaku03.Text = "災害損失欠損金額"
        '
        'chkKessonKingaku03
        '
        Me.chkKessonKingaku03.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku03.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku03.Location = New System.Drawing.Point(152, 214)
        Me.chkKessonKingaku03.Name = "chkKessonKingaku03"
        Me.chkKessonKingaku03.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku03.TabIndex = 18
        Me.chkKessonKingaku03.Text = "欠損金額等"
        '
        'txtKuriKingaku02
        '
        Me.txtKuriKingaku02.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku02.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku02.Location = New System.Drawing.Point(669, 172)
        Me.txtKuriKingaku02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku02.Name = "txtKuriKingaku02"
        Me.txtKuriKingaku02.ReadOnly = True
        Me.txtKuriKingaku02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.CircleUp, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriKingaku02.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku02.TabIndex = 15
        Me.txtKuriKingaku02.Value = Nothing
        '
        'chkSaigaiKingaku02
        '
        Me.chkSaigaiKingaku02.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku02.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku02.Location = New System.Drawing.Point(152, 184)
        Me.chkSaigaiKingaku02.Name = "chkSaigaiKingaku02"
        Me.chkSaigaiKingaku02.Size = New System.Drawing.Size(145, 16)
        Me.chkSaigaiKingaku02.TabIndex = 12
        Me.chkSaigaiKingaku02.Text = "災害損失欠損金額"
        '
        'chkKessonKingaku02
        '
        Me.chkKessonKingaku02.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku02.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku02.Location = New System.Drawing.Point(152, 166)
        Me.chkKessonKingaku02.Name = "chkKessonKingaku02"
        Me.chkKessonKingaku02.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku02.TabIndex = 11
        Me.chkKessonKingaku02.Text = "欠損金額等"
        '
        'chkSaigaiKingaku01
        '
        Me.chkSaigaiKingaku01.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku01.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku01.Location = New System.Drawing.Point(152, 136)
        Me.chkSaigaiKingaku01.Name = "chkSaigaiKingaku01"
        Me.chkSaigaiKingaku01.Size = New System.Drawing.Size(145, 16)
        Me.chkSaigaiKingaku01.TabIndex = 6
        Me.chkSaigaiKingaku01.Text = "災害損失欠損金額"
        '
        'txtJigyoNendo102
        '
        Me.txtJigyoNendo102.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo102.ButtonWidth = 10
        Me.txtJigyoNendo102.Day = 0
        Me.txtJigyoNendo102.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo102.Era = "令和"
        Me.txtJigyoNendo102.EraNumber = 5
        Me.txtJigyoNendo102.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo102.EraSetting = True
        Me.txtJigyoNendo102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo102.Location = New System.Drawing.Point(6, 568)
        Me.txtJigyoNendo102.Month = 0
        Me.txtJigyoNendo102.Name = "txtJigyoNendo102"
        Me.txtJigyoNendo102.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo102.TabIndex = 66
        Me.txtJigyoNendo102.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo102.Year = 0
        '
        'txtJigyoNendo092
        '
        Me.txtJigyoNendo092.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo092.ButtonWidth = 10
        Me.txtJigyoNendo092.Day = 0
        Me.txtJigyoNendo092.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo092.Era = "令和"
        Me.txtJigyoNendo092.EraNumber = 5
        Me.txtJigyoNendo092.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo092.EraSetting = True
        Me.txtJigyoNendo092.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo092.Location = New System.Drawing.Point(6, 520)
        Me.txtJigyoNendo092.Month = 0
        Me.txtJigyoNendo092.Name = "txtJigyoNendo092"
        Me.txtJigyoNendo092.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo092.TabIndex = 59
        Me.txtJigyoNendo092.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo092.Year = 0
        '
        'txtJigyoNendo101
        '
        Me.txtJigyoNendo101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo101.ButtonWidth = 10
        Me.txtJigyoNendo101.Day = 0
        Me.txtJigyoNendo101.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo101.Era = "令和"
        Me.txtJigyoNendo101.EraNumber = 5
        Me.txtJigyoNendo101.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo101.EraSetting = True
        Me.txtJigyoNendo101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo101.Location = New System.Drawing.Point(6, 545)
        Me.txtJigyoNendo101.Month = 0
        Me.txtJigyoNendo101.Name = "txtJigyoNendo101"
        Me.txtJigyoNendo101.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo101.TabIndex = 65
        Me.txtJigyoNendo101.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo101.Year = 0
        '
        'txtJigyoNendo091
        '
        Me.txtJigyoNendo091.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo091.ButtonWidth = 10
        Me.txtJigyoNendo091.Day = 0
        Me.txtJigyoNendo091.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo091.Era = "令和"
        Me.txtJigyoNendo091.EraNumber = 5
        Me.txtJigyoNendo091.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo091.EraSetting = True
        Me.txtJigyoNendo091.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo091.Location = New System.Drawing.Point(6, 497)
        Me.txtJigyoNendo091.Month = 0
        Me.txtJigyoNendo091.Name = "txtJigyoNendo091"
        Me.txtJigyoNendo091.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo091.TabIndex = 58
        Me.txtJigyoNendo091.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo091.Year = 0
        '
        'txtJigyoNendo082
        '
        Me.txtJigyoNendo082.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo082.ButtonWidth = 10
        Me.txtJigyoNendo082.Day = 0
        Me.txtJigyoNendo082.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo082.Era = "令和"
        Me.txtJigyoNendo082.EraNumber = 5
        Me.txtJigyoNendo082.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo082.EraSetting = True
        Me.txtJigyoNendo082.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo082.Location = New System.Drawing.Point(6, 472)
        Me.txtJigyoNendo082.Month = 0
        Me.txtJigyoNendo082.Name = "txtJigyoNendo082"
        Me.txtJigyoNendo082.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo082.TabIndex = 52
        Me.txtJigyoNendo082.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo082.Year = 0
        '
        'txtJigyoNendo081
        '
        Me.txtJigyoNendo081.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo081.ButtonWidth = 10
        Me.txtJigyoNendo081.Day = 0
        Me.txtJigyoNendo081.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo081.Era = "令和"
        Me.txtJigyoNendo081.EraNumber = 5
        Me.txtJigyoNendo081.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo081.EraSetting = True
        Me.txtJigyoNendo081.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo081.Location = New System.Drawing.Point(6, 449)
        Me.txtJigyoNendo081.Month = 0
        Me.txtJigyoNendo081.Name = "txtJigyoNendo081"
        Me.txtJigyoNendo081.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo081.TabIndex = 51
        Me.txtJigyoNendo081.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo081.Year = 0
        '
        'txtJigyoNendo072
        '
        Me.txtJigyoNendo072.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo072.ButtonWidth = 10
        Me.txtJigyoNendo072.Day = 0
        Me.txtJigyoNendo072.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo072.Era = "令和"
        Me.txtJigyoNendo072.EraNumber = 5
        Me.txtJigyoNendo072.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo072.EraSetting = True
        Me.txtJigyoNendo072.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo072.Location = New System.Drawing.Point(6, 424)
        Me.txtJigyoNendo072.Month = 0
        Me.txtJigyoNendo072.Name = "txtJigyoNendo072"
        Me.txtJigyoNendo072.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo072.TabIndex = 45
        Me.txtJigyoNendo072.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo072.Year = 0
        '
        'txtJigyoNendo071
        '
        Me.txtJigyoNendo071.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo071.ButtonWidth = 10
        Me.txtJigyoNendo071.Day = 0
        Me.txtJigyoNendo071.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo071.Era = "令和"
        Me.txtJigyoNendo071.EraNumber = 5
        Me.txtJigyoNendo071.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo071.EraSetting = True
        Me.txtJigyoNendo071.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo071.Location = New System.Drawing.Point(6, 401)
        Me.txtJigyoNendo071.Month = 0
        Me.txtJigyoNendo071.Name = "txtJigyoNendo071"
        Me.txtJigyoNendo071.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo071.TabIndex = 44
        Me.txtJigyoNendo071.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo071.Year = 0
        '
        'txtJigyoNendo062
        '
        Me.txtJigyoNendo062.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo062.ButtonWidth = 10
        Me.txtJigyoNendo062.Day = 0
        Me.txtJigyoNendo062.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo062.Era = "令和"
        Me.txtJigyoNendo062.EraNumber = 5
        Me.txtJigyoNendo062.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo062.EraSetting = True
        Me.txtJigyoNendo062.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo062.Location = New System.Drawing.Point(6, 376)
        Me.txtJigyoNendo062.Month = 0
        Me.txtJigyoNendo062.Name = "txtJigyoNendo062"
        Me.txtJigyoNendo062.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo062.TabIndex = 38
        Me.txtJigyoNendo062.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo062.Year = 0
        '
        'txtJigyoNendo061
        '
        Me.txtJigyoNendo061.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo061.ButtonWidth = 10
        Me.txtJigyoNendo061.Day = 0
        Me.txtJigyoNendo061.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo061.Era = "令和"
        Me.txtJigyoNendo061.EraNumber = 5
        Me.txtJigyoNendo061.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo061.EraSetting = True
        Me.txtJigyoNendo061.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo061.Location = New System.Drawing.Point(6, 353)
        Me.txtJigyoNendo061.Month = 0
        Me.txtJigyoNendo061.Name = "txtJigyoNendo061"
        Me.txtJigyoNendo061.Size = New System.Drawing.Size(137, 20)
        Me.txtJigyoNendo061.TabIndex = 37
        Me.txtJigyoNendo061.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo061.Year = 0
        '
        'txtJigyoNendo052
        '
        Me.txtJigyoNendo052.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtJigyoNendo052.ButtonWidth = 10
        Me.txtJigyoNendo052.Day = 0
        Me.txtJigyoNendo052.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo052.Era = "令和"
        Me.txtJigyoNendo052.EraNumber = 5
        Me.txtJigyoNendo052.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo052.EraSetting = True
        Me.txtJigyoNendo052.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendo052.Location = New System.Drawing.Point(6, 328)
        Me.txtJigyoNendo052.Month = 0
    End Sub

End Class
