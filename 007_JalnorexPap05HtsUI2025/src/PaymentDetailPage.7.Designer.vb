Partial Public Class frmHtsC06x05x05
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'JalnorexLine49
        Me.JalnorexLine49.Location = New System.Drawing.Point(0, 1306)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine49.TabIndex = 2343
        Me.JalnorexLine49.TabStop = False
        'txtKariName07
        Me.txtKariName07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName07.HighlightText = True
        Me.txtKariName07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariName07.IsScaleChanging = False
        Me.txtKariName07.Location = New System.Drawing.Point(201, 1243)
        Me.txtKariName07.MaxLength = 20
        Me.txtKariName07.Name = "txtKariName07"
        Me.txtKariName07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName07.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName07.TabIndex = 132
        Me.txtKariName07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUkeYoto07
        Me.txtUkeYoto07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto07.HighlightText = True
        Me.txtUkeYoto07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUkeYoto07.IsScaleChanging = False
        Me.txtUkeYoto07.Location = New System.Drawing.Point(12, 1243)
        Me.txtUkeYoto07.MaxLength = 20
        Me.txtUkeYoto07.Name = "txtUkeYoto07"
        Me.txtUkeYoto07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto07.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto07.TabIndex = 130
        Me.txtUkeYoto07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUketoriKin07
        Me.txtUketoriKin07.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUketoriKin07.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtUketoriKin07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin07.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin07.Location = New System.Drawing.Point(564, 1263)
        Me.txtUketoriKin07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin07.Name = "txtUketoriKin07"
        Me.txtUketoriKin07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin07.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin07.TabIndex = 136
        Me.txtUketoriKin07.Value = Nothing
        'txtUkeYotoAdr07
        Me.txtUkeYotoAdr07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr07.HighlightText = True
        Me.txtUkeYotoAdr07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUkeYotoAdr07.IsScaleChanging = False
        Me.txtUkeYotoAdr07.Location = New System.Drawing.Point(12, 1268)
        Me.txtUkeYotoAdr07.MaxLength = 20
        Me.txtUkeYotoAdr07.MaxRow = 2
        Me.txtUkeYotoAdr07.Name = "txtUkeYotoAdr07"
        Me.txtUkeYotoAdr07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr07.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr07.TabIndex = 131
        Me.txtUkeYotoAdr07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUketoriBiko07
        Me.txtUketoriBiko07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko07.HighlightText = True
        Me.txtUketoriBiko07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUketoriBiko07.IsScaleChanging = False
        Me.txtUketoriBiko07.Location = New System.Drawing.Point(708, 1255)
        Me.txtUketoriBiko07.MaxLength = 12
        Me.txtUketoriBiko07.MaxRow = 2
        Me.txtUketoriBiko07.Name = "txtUketoriBiko07"
        Me.txtUketoriBiko07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko07.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko07.TabIndex = 137
        Me.txtUketoriBiko07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtKariAdr07
        Me.txtKariAdr07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr07.HighlightText = True
        Me.txtKariAdr07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariAdr07.IsScaleChanging = False
        Me.txtKariAdr07.Location = New System.Drawing.Point(200, 1268)
        Me.txtKariAdr07.MaxLength = 20
        Me.txtKariAdr07.MaxRow = 2
        Me.txtKariAdr07.Name = "txtKariAdr07"
        Me.txtKariAdr07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr07.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr07.TabIndex = 133
        Me.txtKariAdr07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'JalnorexLine50
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine50.Location = New System.Drawing.Point(1, 1199)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine50.TabIndex = 2334
        Me.JalnorexLine50.TabStop = False
        'JalnorexLine51
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 1240)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine51.TabIndex = 2333
        Me.JalnorexLine51.TabStop = False
        'txtKariName06
        Me.txtKariName06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName06.HighlightText = True
        Me.txtKariName06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariName06.IsScaleChanging = False
        Me.txtKariName06.Location = New System.Drawing.Point(200, 1177)
        Me.txtKariName06.MaxLength = 20
        Me.txtKariName06.Name = "txtKariName06"
        Me.txtKariName06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName06.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName06.TabIndex = 124
        Me.txtKariName06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUkeYoto06
        Me.txtUkeYoto06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto06.HighlightText = True
        Me.txtUkeYoto06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUkeYoto06.IsScaleChanging = False
        Me.txtUkeYoto06.Location = New System.Drawing.Point(12, 1177)
        Me.txtUkeYoto06.MaxLength = 20
        Me.txtUkeYoto06.Name = "txtUkeYoto06"
        Me.txtUkeYoto06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto06.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto06.TabIndex = 122
        Me.txtUkeYoto06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUketoriKin06
        Me.txtUketoriKin06.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUketoriKin06.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtUketoriKin06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin06.Location = New System.Drawing.Point(564, 1197)
        Me.txtUketoriKin06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin06.Name = "txtUketoriKin06"
        Me.txtUketoriKin06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin06.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin06.TabIndex = 128
        Me.txtUketoriKin06.Value = Nothing
        'txtUkeYotoAdr06
        Me.txtUkeYotoAdr06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr06.HighlightText = True
        Me.txtUkeYotoAdr06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUkeYotoAdr06.IsScaleChanging = False
        Me.txtUkeYotoAdr06.Location = New System.Drawing.Point(12, 1202)
        Me.txtUkeYotoAdr06.MaxLength = 20
        Me.txtUkeYotoAdr06.MaxRow = 2
        Me.txtUkeYotoAdr06.Name = "txtUkeYotoAdr06"
        Me.txtUkeYotoAdr06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr06.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr06.TabIndex = 123
        Me.txtUkeYotoAdr06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUketoriBiko06
        Me.txtUketoriBiko06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko06.HighlightText = True
        Me.txtUketoriBiko06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUketoriBiko06.IsScaleChanging = False
        Me.txtUketoriBiko06.Location = New System.Drawing.Point(708, 1189)
        Me.txtUketoriBiko06.MaxLength = 12
        Me.txtUketoriBiko06.MaxRow = 2
        Me.txtUketoriBiko06.Name = "txtUketoriBiko06"
        Me.txtUketoriBiko06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko06.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko06.TabIndex = 129
        Me.txtUketoriBiko06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtKariAdr06
        Me.txtKariAdr06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr06.HighlightText = True
        Me.txtKariAdr06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr06.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariAdr06.IsScaleChanging = False
        Me.txtKariAdr06.Location = New System.Drawing.Point(201, 1202)
        Me.txtKariAdr06.MaxLength = 20
        Me.txtKariAdr06.MaxRow = 2
        Me.txtKariAdr06.Name = "txtKariAdr06"
        Me.txtKariAdr06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr06.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr06.TabIndex = 125
        Me.txtKariAdr06.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'JalnorexLine52
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 1133)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine52.TabIndex = 2324
        Me.JalnorexLine52.TabStop = False
        'JalnorexLine53
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 1174)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine53.TabIndex = 2323
        Me.JalnorexLine53.TabStop = False
        'txtKariName05
        Me.txtKariName05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName05.HighlightText = True
        Me.txtKariName05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariName05.IsScaleChanging = False
        Me.txtKariName05.Location = New System.Drawing.Point(201, 1111)
        Me.txtKariName05.MaxLength = 20
        Me.txtKariName05.Name = "txtKariName05"
        Me.txtKariName05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName05.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName05.TabIndex = 116
        Me.txtKariName05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUkeYoto05
        Me.txtUkeYoto05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto05.HighlightText = True
        Me.txtUkeYoto05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUkeYoto05.IsScaleChanging = False
        Me.txtUkeYoto05.Location = New System.Drawing.Point(12, 1111)
        Me.txtUkeYoto05.MaxLength = 20
        Me.txtUkeYoto05.Name = "txtUkeYoto05"
        Me.txtUkeYoto05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto05.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto05.TabIndex = 114
        Me.txtUkeYoto05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUketoriKin05
        Me.txtUketoriKin05.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUketoriKin05.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtUketoriKin05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin05.Location = New System.Drawing.Point(564, 1131)
        Me.txtUketoriKin05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin05.Name = "txtUketoriKin05"
        Me.txtUketoriKin05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin05.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin05.TabIndex = 120
        Me.txtUketoriKin05.Value = Nothing
        'txtUkeYotoAdr05
        Me.txtUkeYotoAdr05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr05.HighlightText = True
        Me.txtUkeYotoAdr05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUkeYotoAdr05.IsScaleChanging = False
        Me.txtUkeYotoAdr05.Location = New System.Drawing.Point(12, 1136)
        Me.txtUkeYotoAdr05.MaxLength = 20
        Me.txtUkeYotoAdr05.MaxRow = 2
        Me.txtUkeYotoAdr05.Name = "txtUkeYotoAdr05"
        Me.txtUkeYotoAdr05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr05.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr05.TabIndex = 115
        Me.txtUkeYotoAdr05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUketoriBiko05
        Me.txtUketoriBiko05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko05.HighlightText = True
        Me.txtUketoriBiko05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUketoriBiko05.IsScaleChanging = False
        Me.txtUketoriBiko05.Location = New System.Drawing.Point(708, 1123)
        Me.txtUketoriBiko05.MaxLength = 12
        Me.txtUketoriBiko05.MaxRow = 2
        Me.txtUketoriBiko05.Name = "txtUketoriBiko05"
        Me.txtUketoriBiko05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko05.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko05.TabIndex = 121
        Me.txtUketoriBiko05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtKariAdr05
        Me.txtKariAdr05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr05.HighlightText = True
        Me.txtKariAdr05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr05.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariAdr05.IsScaleChanging = False
        Me.txtKariAdr05.Location = New System.Drawing.Point(200, 1136)
        Me.txtKariAdr05.MaxLength = 20
        Me.txtKariAdr05.MaxRow = 2
        Me.txtKariAdr05.Name = "txtKariAdr05"
        Me.txtKariAdr05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr05.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr05.TabIndex = 117
        Me.txtKariAdr05.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'JalnorexLine40
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 1108)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine40.TabIndex = 2310
        Me.JalnorexLine40.TabStop = False
        'JalnorexLine32
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine32.TabIndex = 2309
        Me.JalnorexLine32.TabStop = False
        'txtKariName04
        Me.txtKariName04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName04.HighlightText = True
        Me.txtKariName04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariName04.IsScaleChanging = False
        Me.txtKariName04.Location = New System.Drawing.Point(200, 1045)
        Me.txtKariName04.MaxLength = 20
        Me.txtKariName04.Name = "txtKariName04"
        Me.txtKariName04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName04.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName04.TabIndex = 108
        Me.txtKariName04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUkeYoto04
        Me.txtUkeYoto04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto04.HighlightText = True
        Me.txtUkeYoto04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUkeYoto04.IsScaleChanging = False
        Me.txtUkeYoto04.Location = New System.Drawing.Point(12, 1045)
        Me.txtUkeYoto04.MaxLength = 20
        Me.txtUkeYoto04.Name = "txtUkeYoto04"
        Me.txtUkeYoto04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto04.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto04.TabIndex = 106
        Me.txtUkeYoto04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUketoriKin04
        Me.txtUketoriKin04.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUketoriKin04.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtUketoriKin04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin04.Location = New System.Drawing.Point(564, 1066)
        Me.txtUketoriKin04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin04.Name = "txtUketoriKin04"
        Me.txtUketoriKin04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin04.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin04.TabIndex = 112
        Me.txtUketoriKin04.Value = Nothing
        'txtUkeYotoAdr04
        Me.txtUkeYotoAdr04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr04.HighlightText = True
        Me.txtUkeYotoAdr04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUkeYotoAdr04.IsScaleChanging = False
        Me.txtUkeYotoAdr04.Location = New System.Drawing.Point(12, 1070)
        Me.txtUkeYotoAdr04.MaxLength = 20
        Me.txtUkeYotoAdr04.MaxRow = 2
        Me.txtUkeYotoAdr04.Name = "txtUkeYotoAdr04"
        Me.txtUkeYotoAdr04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr04.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr04.TabIndex = 107
        Me.txtUkeYotoAdr04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUketoriBiko04
        Me.txtUketoriBiko04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko04.HighlightText = True
        Me.txtUketoriBiko04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtUketoriBiko04.IsScaleChanging = False
        Me.txtUketoriBiko04.Location = New System.Drawing.Point(708, 1058)
        Me.txtUketoriBiko04.MaxLength = 12
        Me.txtUketoriBiko04.MaxRow = 2
        Me.txtUketoriBiko04.Name = "txtUketoriBiko04"
        Me.txtUketoriBiko04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko04.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko04.TabIndex = 113
        Me.txtUketoriBiko04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtKariAdr04
        Me.txtKariAdr04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr04.HighlightText = True
        Me.txtKariAdr04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariAdr04.IsScaleChanging = False
        Me.txtKariAdr04.Location = New System.Drawing.Point(200, 1070)
        Me.txtKariAdr04.MaxLength = 20
        Me.txtKariAdr04.MaxRow = 2
        Me.txtKariAdr04.Name = "txtKariAdr04"
        Me.txtKariAdr04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr04.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr04.TabIndex = 109
        Me.txtKariAdr04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'JalnorexLine34
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 1001)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine34.TabIndex = 2300
        Me.JalnorexLine34.TabStop = False
        'JalnorexLine35
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 1042)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine35.TabIndex = 2299
        Me.JalnorexLine35.TabStop = False
        'txtKariName03
        Me.txtKariName03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName03.HighlightText = True
        Me.txtKariName03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recognize
        Me.txtKariName03.IsScaleChanging = False
        Me.txtKariName03.Location = New System.Drawing.Point(201, 979)
        Me.txtKariName03.MaxLength = 20
        Me.txtKariName03.Name = "txtKariName03"
        Me.txtKariName03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName03.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName03.TabIndex = 100
        Me.txtKariName03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        'txtUkeYoto03
        Me.txtUkeYoto03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto03.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
